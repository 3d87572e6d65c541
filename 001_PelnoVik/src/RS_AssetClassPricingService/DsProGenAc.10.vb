' Defines strongly typed DataTables nested in the DsProGenAc DataSet: one with a string fund code,
' a date, a Decimal GAV, ten Double pool columns and a string ExtraPool, keyed by fund code plus
' value date, and another holding Pools/PoolPrice pairs with no key. The parameterless constructor
' builds the columns once through InitClass and caches them in fields. Clone and the serialization
' constructor instead rely on InitVars to re-point those fields at the columns the table actually
' holds, matched by name. Row change notifications from the base DataTable are re-raised as typed
' events, and GetTypedTableSchema supplies the XML schema for serialization.
Imports System.Runtime.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits DataSet
        
        Partial Public Class pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
            Inherits TypedTableBase(Of pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
            
            ''' <summary>
            ''' Looks up a row by its composite primary key and returns it already cast to the typed
            ''' row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function FindByuFundCodeValueDate(ByVal uFundCode As String, ByVal ValueDate As Date) As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
                ' Rows.Find matches the array position by position against the key columns set in
                ' InitClass, fund code first and value date second, so the order here must follow
                ' that constraint; it returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {uFundCode, ValueDate}),pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies structure but not these field references, so InitVars
                ' re-reads every column by name from the clone's own Columns collection; without
                ' it the typed column properties on the copy would be wrong or Nothing.
                Dim cln As pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable = CType(MyBase.Clone, pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a fresh empty table of the same
                ' kind, as in Clone, so the copy is this typed class rather than a plain
                ' DataTable.
                Return New pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnGAV = MyBase.Columns("GAV")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnCashPool = MyBase.Columns("CashPool")
                Me.columnPool2 = MyBase.Columns("Pool2")
                Me.columnPool3 = MyBase.Columns("Pool3")
                Me.columnPool4 = MyBase.Columns("Pool4")
                Me.columnPool5 = MyBase.Columns("Pool5")
                ' These lookups use the names exactly as InitClass creates them, Pool2 to Pool5
                ' capitalised and pool6 to pool10 in lower case; renaming a column in one method
                ' but not the other leaves that field unbound.
                Me.columnpool6 = MyBase.Columns("pool6")
                Me.columnpool7 = MyBase.Columns("pool7")
                Me.columnpool8 = MyBase.Columns("pool8")
                Me.columnpool9 = MyBase.Columns("pool9")
                Me.columnpool10 = MyBase.Columns("pool10")
                Me.columnExtraPool = MyBase.Columns("ExtraPool")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates every column with its .NET type, String for the fund code and ExtraPool,
                ' Decimal for GAV, Date for ValueDate and Double for the ten pools, and adds them
                ' in the order that ItemArray positions follow.
                Me.columnuFundCode = New DataColumn("uFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnGAV = New DataColumn("GAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGAV)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnCashPool = New DataColumn("CashPool", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashPool)
                Me.columnPool2 = New DataColumn("Pool2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool2)
                Me.columnPool3 = New DataColumn("Pool3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool3)
                Me.columnPool4 = New DataColumn("Pool4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool4)
                Me.columnPool5 = New DataColumn("Pool5", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool5)
                Me.columnpool6 = New DataColumn("pool6", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpool6)
                Me.columnpool7 = New DataColumn("pool7", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpool7)
                Me.columnpool8 = New DataColumn("pool8", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpool8)
                Me.columnpool9 = New DataColumn("pool9", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpool9)
                Me.columnpool10 = New DataColumn("pool10", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpool10)
                Me.columnExtraPool = New DataColumn("ExtraPool", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraPool)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByuFundCodeValueDate depends on; adding a second row with the same fund code
                ' and value date throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnuFundCode, Me.columnValueDate}, true))
                Me.columnuFundCode.AllowDBNull = false
                ' Fund code, GAV and value date reject DBNull, and a fund code longer than 15
                ' characters is refused when assigned, so a row can't be added with these fields
                ' missing.
                Me.columnuFundCode.MaxLength = 15
                Me.columnGAV.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                ' The pool columns and ExtraPool are read-only, so assigning to them on a row
                ' already in the table throws a ReadOnlyException; their values are expected to
                ' come in as rows are loaded or created.
                Me.columnCashPool.ReadOnly = true
                Me.columnPool2.ReadOnly = true
                Me.columnPool3.ReadOnly = true
                Me.columnPool4.ReadOnly = true
                Me.columnPool5.ReadOnly = true
                Me.columnpool6.ReadOnly = true
                Me.columnpool7.ReadOnly = true
                Me.columnpool8.ReadOnly = true
                Me.columnpool9.ReadOnly = true
                Me.columnpool10.ReadOnly = true
                Me.columnExtraPool.ReadOnly = true
                ' ExtraPool is the only read-only column with a length limit, 1000 characters.
                Me.columnExtraPool.MaxLength = 1000
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAACUnitPricingTrnSelectNAVNStrategyRow() As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
                ' The new row is detached: it takes the table's schema but isn't in Rows until it
                ' is added.
                Return CType(Me.NewRow,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this hook to build rows, which is what lets the casts to the typed
                ' row class elsewhere in this table succeed.
                Return New pBoAAAACUnitPricingTrnSelectNAVNStrategyRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so the ordinary RowChanged event fires before the
                ' typed one, and both see the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChanged(Me, New pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChanging(Me, New pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAACUnitPricingTrnSelectNAVNStrategyRowDeleted(Me, New pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAACUnitPricingTrnSelectNAVNStrategyRowDeleting(Me, New pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent(CType(e.Row,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAACUnitPricingTrnSelectNAVNStrategyRow(ByVal row As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
                ' Unlike calling Delete on the row, Rows.Remove drops it from the collection
                ' outright, so it leaves no Deleted row for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenAc = New DsProGenAc()
                ' The first wildcard lets any number of elements from the XML Schema namespace
                ' appear, from zero to unbounded, with lax validation, so the inline schema can
                ' travel with the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The second wildcard, for the diffgram namespace, must occur at least once;
                ' MaxOccurs is left at its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the dataset's namespace and this table's type name,
                ' so a reader can match the XML back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the same target namespace, each one is
                ' serialized and compared byte for byte with the dataset schema, so an identical
                ' schema isn't added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so one buffer can
                            ' be reused for every schema in the enumeration.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ can't be equal, so only
                            ' same-length candidates go through the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1;
                                ' for two 40-byte schemas that differ at byte 12, s1 stops early
                                ' and the candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is kept and the type is returned without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both memory
                        ' streams are closed on every path out of the comparison.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none of them matched byte
                ' for byte, so the dataset schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CalcACPoolPriceDataTable
            Inherits TypedTableBase(Of sp_CalcACPoolPriceRow)
            
            ''' <summary>
            ''' Holds the Pools column so PoolsColumn can return it without a name lookup; InitClass
            ''' or InitVars sets it.
            ''' </summary>
            Private columnPools As DataColumn
            
            Private columnPoolPrice As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CalcACPoolPrice"
                ' BeginInit and EndInit wrap column creation so the table's initialization is
                ' finished in one step after all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' overrides its DataSet's value, so otherwise the new table follows the dataset;
                ' this reads table.DataSet without a check, so the source table must belong to a
                ' DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' This constructor adds no columns and does not set the column fields, so InitVars
                ' has to run once columns exist before PoolsColumn and PoolPriceColumn return
                ' anything.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolsColumn() As DataColumn
                Get
                    Return Me.columnPools
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolPriceColumn() As DataColumn
                Get
                    Return Me.columnPoolPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designer property grids; the value is simply the
            ''' number of rows in Rows, including rows marked Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CalcACPoolPriceRow
                Get
                    ' The index goes straight to Rows, so a value outside 0 to Count-1 throws
                    ' there, and the result is cast to the typed row class.
                    Return CType(Me.Rows(index),sp_CalcACPoolPriceRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events are raised from the matching OnRow overrides, after the base
            ''' DataTable events for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CalcACPoolPriceRowChanging As sp_CalcACPoolPriceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CalcACPoolPriceRowChanged As sp_CalcACPoolPriceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CalcACPoolPriceRowDeleting As sp_CalcACPoolPriceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CalcACPoolPriceRowDeleted As sp_CalcACPoolPriceRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CalcACPoolPriceRow(ByVal row As sp_CalcACPoolPriceRow)
                ' The row must have come from this table's NewRow or Newsp_CalcACPoolPriceRow;
                ' adding a row that belongs to another table throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CalcACPoolPriceRow(ByVal Pools As String, ByVal PoolPrice As Double) As sp_CalcACPoolPriceRow
                Dim rowsp_CalcACPoolPriceRow As sp_CalcACPoolPriceRow = CType(Me.NewRow,sp_CalcACPoolPriceRow)
                ' ItemArray assigns values by position, so the array order must match the column
                ' order from InitClass, Pools first and PoolPrice second.
                Dim columnValuesArray() As Object = New Object() {Pools, PoolPrice}
                rowsp_CalcACPoolPriceRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_CalcACPoolPriceRow)
                Return rowsp_CalcACPoolPriceRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As with the other table, InitVars re-points the two column fields at the clone's
                ' own columns after the base copy.
                Dim cln As sp_CalcACPoolPriceDataTable = CType(MyBase.Clone, sp_CalcACPoolPriceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_CalcACPoolPriceDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnPools = MyBase.Columns("Pools")
                Me.columnPoolPrice = MyBase.Columns("PoolPrice")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Pools is a String and PoolPrice a Double, and no key or uniqueness constraint is
                ' added, so rows with the same Pools value are accepted.
                Me.columnPools = New DataColumn("Pools", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPools)
                Me.columnPoolPrice = New DataColumn("PoolPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolPrice)
                ' A Pools value longer than 15 characters is refused when assigned, and this
                ' applies to the Addsp_CalcACPoolPriceRow overload as well.
                Me.columnPools.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CalcACPoolPriceRow() As sp_CalcACPoolPriceRow
                ' Like NewRow, this returns a detached typed row that callers must add themselves,
                ' for example through Addsp_CalcACPoolPriceRow.
                Return CType(Me.NewRow,sp_CalcACPoolPriceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Used by the base table so that every row it creates is an sp_CalcACPoolPriceRow,
                ' which the casts in Item and OnRowChanged rely on.
                Return New sp_CalcACPoolPriceRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_CalcACPoolPriceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first, then sp_CalcACPoolPriceRowChanged is raised with
                ' the row cast to the typed class and the original action.
                RaiseEvent sp_CalcACPoolPriceRowChanged(Me, New sp_CalcACPoolPriceRowChangeEvent(CType(e.Row,sp_CalcACPoolPriceRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
