' Defines two nested tables of a typed DataSet. The first part finishes a stock-code update table:
' it forwards row events, removes rows and supplies an XML schema. The second part is a complete
' table of cash FX average-cost history, keyed on value date, fund code and unit currency. That
' table builds its columns and key once in InitClass. Whenever the columns already exist, from
' cloning or deserialization, InitVars rebinds the cached column fields by name. Each row event
' from the base DataTable is re-raised as a typed event, after the base handlers have run.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_UpdateStockCodeDataTable
            Inherits System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers attached to the plain DataTable.RowChanged
                ' event see the change before typed subscribers do. The CType assumes the row is
                ' an sp_UpdateStockCodeRow. A row of any other type would raise
                ' InvalidCastException here.
                MyBase.OnRowChanged(e)
                ' The ...Event field is the delegate that Visual Basic keeps behind the declared
                ' event. It is Nothing when no handler is attached, and in that case no typed
                ' event argument is allocated.
                If (Not (Me.sp_UpdateStockCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowChanged(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed. If a handler throws here, the
                ' exception propagates and the pending change does not happen.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateStockCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowChanging(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row's state has become Deleted. Handlers reading current
                ' values of e.Row at this point get an exception, so they should use the Original
                ' version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateStockCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowDeleted(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its current values. A handler throwing
                ' here stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateStockCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowDeleting(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
                ' Rows.Remove takes the row out of the collection entirely, unlike Delete, which
                ' only marks it. No Deleted row is left behind, so a later adapter update has
                ' nothing to send as a delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the schema provider for this table. It returns a complex type made of two
            ''' wildcards and two fixed attributes. As a side effect, it adds the whole DataSet
            ''' schema to xs unless a byte-identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema would sit.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element is expected after the optional schema content.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the DataSet's namespace. Readers can then match
                ' the wire type back to this DataSet and this table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UpdateStockCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds nothing under the target namespace, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate schema is
                        ' then written into s2, which is reused by truncating it with
                        ' SetLength(0).
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths is a cheap way to reject candidates. For example,
                            ' a 1200-byte s1 against a 1180-byte s2 is skipped without reading a
                            ' single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, with s1 read first. The
                                ' loop stops at the first unequal byte or at the end of s1. For
                                ' two equal 3-byte streams it ends with Position = 3 = Length. If
                                ' they differ at byte 2, it stops with Position 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full match reaches the end of s1. A partial match falls
                                ' through to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    ' The function returns without calling xs.Add, because an
                                    ' identical schema is already registered. The Finally block
                                    ' still closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally, so the streams are released on the early
                        ' return, on normal exit and on exceptions.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema exists for the namespace, or when none of the
                ' existing ones matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' These are cached references to the table's columns, backing the ...Column
            ''' properties. InitClass sets them when the table is built fresh; InitVars sets them
            ''' when the columns already exist.
            ''' </summary>
            Private columnValueDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnUnitCurrency As System.Data.DataColumn
            
            Private columnUnits As System.Data.DataColumn
            
            Private columnAvgCostFC As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass, so the columns and the constraint are
                ' created on a table that is already named.
                MyBase.New
                Me.TableName = "LorvoVexCashFXAvgCostHst"
                ' BeginInit and EndInit bracket the column and constraint setup as one
                ' initialization step of the DataTable.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies only the settings that differ from the source table's DataSet, so
                ' settings that match keep being inherited. It adds no columns and does not set
                ' the column fields, which stay Nothing until InitVars runs on a table with
                ' columns. The table must belong to a DataSet, because table.DataSet is
                ' dereferenced.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is, by culture name, rather than by
                ' object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then looks them up by name to refill the cached fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueDate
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
            Public ReadOnly Property UnitCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAvgCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows that are marked Deleted and have not yet been
                    ' accepted. After one Delete without AcceptChanges, a table of 5 rows still
                    ' reports 5.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexCashFXAvgCostHstRow
                Get
                    ' An index outside 0 to Count - 1 raises the exception from the Rows
                    ' collection. A Deleted row can be returned, but reading its current values
                    ' throws.
                    Return CType(Me.Rows(index),LorvoVexCashFXAvgCostHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the matching On... overrides further down, only when
            ''' a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowChanging As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowChanged As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowDeleting As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowDeleted As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexCashFXAvgCostHstRow(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String, ByVal Units As Decimal, ByVal AvgCostFC As Decimal) As LorvoVexCashFXAvgCostHstRow
                ' NewRow produces a typed row through NewRowFromBuilder. ItemArray fills it
                ' positionally, so the array order must match the column order in InitClass.
                Dim rowLorvoVexCashFXAvgCostHstRow As LorvoVexCashFXAvgCostHstRow = CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, qFundCode, UnitCurrency, Units, AvgCostFC}
                rowLorvoVexCashFXAvgCostHstRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the constraints. A second row with the same ValueDate,
                ' qFundCode and UnitCurrency raises ConstraintException, and the table is left
                ' unchanged.
                Me.Rows.Add(rowLorvoVexCashFXAvgCostHstRow)
                Return rowLorvoVexCashFXAvgCostHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqFundCodeUnitCurrency(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String) As LorvoVexCashFXAvgCostHstRow
                ' Rows.Find searches the primary key, whose values must be given in key order:
                ' date, fund code, currency. It returns Nothing when no row matches, so callers
                ' must check for Nothing before using the result.
                Return CType(Me.Rows.Find(New Object() {ValueDate, qFundCode, UnitCurrency}),LorvoVexCashFXAvgCostHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance. That
                ' instance ran InitClass and got its own columns, and InitVars refreshes the
                ' cached fields against the copied columns. Rows are not copied.
                Dim cln As LorvoVexCashFXAvgCostHstDataTable = CType(MyBase.Clone,LorvoVexCashFXAvgCostHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone relies on this override to produce the typed class. Without it,
                ' the CType in Clone would fail.
                Return New LorvoVexCashFXAvgCostHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by name. If a column is missing, its field is set to Nothing
                ' rather than raising an error.
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitCurrency = MyBase.Columns("UnitCurrency")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnAvgCostFC = MyBase.Columns("AvgCostFC")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column order set here is the order AddLorvoVexCashFXAvgCostHstRow relies on
                ' for ItemArray.
                Me.columnValueDate = New System.Data.DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitCurrency = New System.Data.DataColumn("UnitCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCurrency)
                Me.columnUnits = New System.Data.DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnAvgCostFC = New System.Data.DataColumn("AvgCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostFC)
                ' The final True makes this three-column unique constraint the table's primary
                ' key, which is what Rows.Find uses. Two rows on the same date for fund F1 in USD
                ' collide; the same date and fund in EUR do not.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnValueDate, Me.columnqFundCode, Me.columnUnitCurrency}, true))
                Me.columnValueDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Strings longer than MaxLength are rejected when assigned. A 16-character fund
                ' code fails, and so does a 4-letter currency such as "USDX".
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitCurrency.AllowDBNull = false
                Me.columnUnitCurrency.MaxLength = 3
                ' Units and AvgCostFC have no default value and do not allow DBNull, so a row must
                ' have both set before it can be added.
                Me.columnUnits.AllowDBNull = false
                Me.columnAvgCostFC.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexCashFXAvgCostHstRow() As LorvoVexCashFXAvgCostHstRow
                ' The new row stays detached, with no key check, until it is passed to
                ' AddLorvoVexCashFXAvgCostHstRow.
                Return CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates is of the typed class. The casts in Item,
                ' NewLorvoVexCashFXAvgCostHstRow and the event methods rely on this.
                Return New LorvoVexCashFXAvgCostHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base DataTable uses this type when it needs the row class, for example to
                ' build typed arrays of rows.
                Return GetType(LorvoVexCashFXAvgCostHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run first. The CType holds because NewRowFromBuilder only ever
                ' creates the typed row class.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowChanged(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' A handler that throws here cancels the pending change. For an Add with a
                ' duplicate key, the ConstraintException comes from the base check instead.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowChanging(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state. Handlers must read its Original
                ' version, not its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowDeleted(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row still has its current values here. An exception thrown by a handler
                ' stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowDeleting(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
                ' This detaches the row rather than marking it Deleted, so the table no longer
                ' holds any trace of it to send as a delete.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
