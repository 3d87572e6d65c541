' Declares part of a typed DataSet's nested tables. The first table holds two string columns:
' qStockCode is required and capped at 50 characters, and StockName is capped at 200. It offers
' typed row access, typed add and remove helpers, typed row-change events, cloning and an XML
' schema provider. Its column fields are filled in one of two ways: InitClass creates fresh
' columns, and InitVars rebinds the fields by name to columns that already exist after a clone or
' deserialization. The typed accessors depend on one of those having run. The second table
' declares one cached column field per column and builds its columns in its constructor.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
            
            ''' <summary>
            ''' Builds this typed table from an existing DataTable. It takes the source's name,
            ''' prefix and minimum capacity. It takes case sensitivity, locale and namespace only
            ''' where they differ from the source's owning DataSet. The source must belong to a
            ''' DataSet, because table.DataSet is dereferenced for each comparison and a detached
            ''' table throws a NullReferenceException. No columns are created or rebound here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copies the setting only when the source overrides its DataSet. A table that
                ' simply inherits the DataSet's value keeps inheriting it here, rather than being
                ' pinned to a fixed local value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Compares locales by their culture names. For example, a table using "en-US"
                ' inside a DataSet using "en-GB" gets its own Locale, while matching names leave
                ' the inherited one.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above, because they have no DataSet-level counterpart to defer to.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path. The base constructor rebuilds the columns from the serialized
            ''' info. InitVars must then point the cached column fields at those rebuilt columns, or
            ''' qStockCodeColumn and StockNameColumn would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field cached by InitClass or InitVars, not a fresh lookup, so it
                    ' reflects whichever of those ran last on this instance.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Same cached-field pattern as qStockCodeColumn. It is Nothing until InitClass
                    ' or InitVars has assigned it.
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers' property grids. It is purely a typed shortcut over the row
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted, because Rows.Count does not filter by state.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer. An out-of-range index throws from the underlying Rows collection. The
            ''' cast cannot fail, because NewRowFromBuilder makes every row of this table the typed
            ''' row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow
                Get
                    ' Index 0 returns the first row in collection order, which is insertion order
                    ' unless rows were inserted elsewhere or removed.
                    Return CType(Me.Rows(index),aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow(ByVal row As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
                ' Adds a row built by
                ' NewaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow. Rows.Add rejects a
                ' row that already belongs to a table, including this one, with an exception.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow(ByVal qStockCode As String, ByVal StockName As String) As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow
                ' NewRow goes through NewRowFromBuilder, so the detached row is already the typed
                ' class and the cast succeeds.
                Dim rowaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow = CType(Me.NewRow,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
                ' Values are positional and must follow the column order set in InitClass:
                ' qStockCode first, StockName second. Swapping the arguments or reordering the
                ' columns would store each value in the wrong column.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName}
                ' Assigning ItemArray writes both columns at once and enforces MaxLength. For
                ' example, a 51-character qStockCode throws here, before the row is added to the
                ' table.
                rowaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow.ItemArray = columnValuesArray
                ' Rows.Add checks the row against the table's constraints, such as the non-null
                ' qStockCode, and raises the row-changed events with an Add action.
                Me.Rows.Add(rowaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
                Return rowaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. InitVars then points the clone's cached column fields at the
                ' clone's own columns, so its typed accessors do not return Nothing or refer to
                ' this table's columns.
                Dim cln As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable = CType(MyBase.Clone,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs an empty instance, for example during
                ' Clone, so copies stay this typed class instead of a plain DataTable.
                Return New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the cached fields by column name. The names must match those used in
            ''' InitClass exactly, because a name that is not found yields Nothing and the typed
            ''' accessors would then return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element of each row in
                ' XML output, not as an attribute.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Only qStockCode is mandatory. StockName keeps the default of allowing DBNull, so
                ' a row may carry a code with no name.
                Me.columnqStockCode.AllowDBNull = false
                ' Length caps are enforced whenever a value is assigned: codes up to 50 characters
                ' and names up to 200. A longer value throws instead of being truncated.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow() As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow
                ' Returns a detached typed row with the table's schema. It is not part of Rows
                ' until passed to the Add overload that takes a row.
                Return CType(Me.NewRow,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every row it creates, including rows created by
                ' NewRow, loading and merging. That is what makes the casts in the indexer and the
                ' event handlers valid.
                Return New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class this table produces, so that typed row
                ' arrays match the rows built by NewRowFromBuilder.
                Return GetType(aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so that untyped RowChanged subscribers are notified.
                ' The typed event is raised only when the implicit event field shows at least one
                ' typed handler is attached, which avoids allocating the event arguments for
                ' nobody.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChanged(Me, New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, with the same typed wrapping of row and
                ' action as the changed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChanging(Me, New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. The wrapped row is the deleted row, so
                ' reading its current values in a handler is not possible.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowDeleted(Me, New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion, while the row's values can still be read, with the same
                ' handler check as the other three events.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowDeleting(Me, New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent(CType(e.Row,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow(ByVal row As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow)
                ' Rows.Remove takes the row out of the collection outright, unlike calling Delete
                ' on the row. No Deleted row remains, so the removal is not recorded as a pending
                ' deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of XML Schema
                ' elements, including none, may appear.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content where a schema for it is known and
                ' skips it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' This second wildcard for the diffgram namespace must occur at least once, while
                ' the first may be absent.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Avoids registering the same schema twice. The DataSet schema is serialized once
                ' into s1, then compared byte by byte with each schema already registered for that
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so that each candidate is written into an empty stream
                            ' and bytes from the previous candidate cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap precheck. Only candidates of identical size
                            ' are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition itself reads one
                                ' byte from each stream. It stops at the first mismatch or at the
                                ' end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' two 1,200-byte schemas that are equal throughout end at position
                                ' 1,200 and return. If the first mismatch is at byte 40, the loop
                                ' exits at position 40, short of 1,200, and the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the comparison loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace was absent or no registered schema matched
                ' byte for byte, so the DataSet schema is added once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllDataTable
            Inherits Global.System.Data.TypedTableBase(Of tbl_aaDORDAVIOFundCALSAVOAllRow)
            
            ''' <summary>
            ''' Each of the following fields caches one DataColumn of this table, in the same
            ''' pattern as the two fields of the table above, so that typed accessors avoid a lookup
            ''' by name.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundPrefix As Global.System.Data.DataColumn
            
            Private columnFundPrefixMap As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnFundDesc As Global.System.Data.DataColumn
            
            Private columnBNDSource As Global.System.Data.DataColumn
            
            Private columnEQTSource As Global.System.Data.DataColumn
            
            Private columnFXSource As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnPaymentEntityLoc As Global.System.Data.DataColumn
            
            Private columnPaymentEntityFor As Global.System.Data.DataColumn
            
            Private columnForeignLiquidityCurr As Global.System.Data.DataColumn
            
            Private columnqManagerCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnADI As Global.System.Data.DataColumn
            
            Private columnADINo As Global.System.Data.DataColumn
            
            Private columnEqtMonitorFlag As Global.System.Data.DataColumn
            
            Private columnBndMonitorFlag As Global.System.Data.DataColumn
            
            Private columnFundPaidUpCapital As Global.System.Data.DataColumn
            
            Private columnMgsFlag As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            Private columnFinanceYrStart As Global.System.Data.DataColumn
            
            Private columnFinanceYrEnd As Global.System.Data.DataColumn
            
            Private columnNomFinanceYrEnd As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnqCshCPGroup As Global.System.Data.DataColumn
            
            Private columnMaxTenor As Global.System.Data.DataColumn
            
            Private columnSMFIslamic As Global.System.Data.DataColumn
            
            Private columnLimitGrp As Global.System.Data.DataColumn
            
            Private columnPrintPageFlag As Global.System.Data.DataColumn
            
            Private column7DLimit As Global.System.Data.DataColumn
            
            Private column31DLimit As Global.System.Data.DataColumn
            
            Private columnCreditLimit As Global.System.Data.DataColumn
            
            Private columnqFundType As Global.System.Data.DataColumn
            
            Private columnBndInLimit As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnqCompanyID As Global.System.Data.DataColumn
            
            Private columnFundSortIndex As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnManagementFee As Global.System.Data.DataColumn
            
            Private columnTrusteeFee As Global.System.Data.DataColumn
            
            Private columnForeignFlag As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnFG1 As Global.System.Data.DataColumn
            
            Private columnFG2 As Global.System.Data.DataColumn
            
            Private columnContactPerson As Global.System.Data.DataColumn
            
            Private columnAddress As Global.System.Data.DataColumn
            
            Private columnqCity As Global.System.Data.DataColumn
            
            Private columnPostCode As Global.System.Data.DataColumn
            
            Private columnqState As Global.System.Data.DataColumn
            
            Private columnqCountry As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnWebsite As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnFax As Global.System.Data.DataColumn
            
            Private columnIC As Global.System.Data.DataColumn
            
            Private columnKWSPCode As Global.System.Data.DataColumn
            
            Private columnqIndexBenchmark As Global.System.Data.DataColumn
            
            Private columnqIndexBenchmarkPlus As Global.System.Data.DataColumn
            
            Private columnStampDutyFlag As Global.System.Data.DataColumn
            
            Private columnIslamic As Global.System.Data.DataColumn
            
            Private columnValuationMethod As Global.System.Data.DataColumn
            
            Private columnFundCycle As Global.System.Data.DataColumn
            
            Private columnqModalCode As Global.System.Data.DataColumn
            
            Private columnBondProcess As Global.System.Data.DataColumn
            
            Private columnExtBnkAcc As Global.System.Data.DataColumn
            
            Private columnPayMgtFeeFlag As Global.System.Data.DataColumn
            
            Private columnPayOthFeeFlag As Global.System.Data.DataColumn
            
            Private columnHiddenName1 As Global.System.Data.DataColumn
            
            Private columnHiddenName2 As Global.System.Data.DataColumn
            
            Private columnHiddenAdd1 As Global.System.Data.DataColumn
            
            Private columnHiddenAdd2 As Global.System.Data.DataColumn
            
            Private columnHiddenAdd3 As Global.System.Data.DataColumn
            
            Private columnUPCapSettLeg As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnExpFlag As Global.System.Data.DataColumn
            
            Private columnMonitorFlag As Global.System.Data.DataColumn
            
            Private columnRollEOYFlag As Global.System.Data.DataColumn
            
            Private columnSkipLimitCheck As Global.System.Data.DataColumn
            
            Private columnFundCountryID As Global.System.Data.DataColumn
            
            Private columnMaxPriceRise As Global.System.Data.DataColumn
            
            Private columnMaxPriceFall As Global.System.Data.DataColumn
            
            Private columnEndInitOffPeriod As Global.System.Data.DataColumn
            
            Private columnInitOffPrice As Global.System.Data.DataColumn
            
            Private columnqStrategyCode As Global.System.Data.DataColumn
            
            Private columnSkipAmortAccre As Global.System.Data.DataColumn
            
            Private columnIncPurificationFlag As Global.System.Data.DataColumn
            
            Private columnFundCategory As Global.System.Data.DataColumn
            
            Private columnIcssGroup As Global.System.Data.DataColumn
            
            Private columnInternal As Global.System.Data.DataColumn
            
            Private columnLipperCode As Global.System.Data.DataColumn
            
            Private columnPurpose As Global.System.Data.DataColumn
            
            Private columnValuationFundGrp As Global.System.Data.DataColumn
            
            Private columnFundServiceChg As Global.System.Data.DataColumn
            
            Private columnClientType As Global.System.Data.DataColumn
            
            Private columnClientRegion As Global.System.Data.DataColumn
            
            Private columnUPMultiClassType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Parameterless constructor, the one a CreateInstance override for this table would
            ''' use. It names the table and builds its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the table already carries
                ' its name when InitClass runs.
                Me.TableName = "tbl_aaDORDAVIOFundCALSAVOAll"
                ' InitClass runs between BeginInit and EndInit, so the column setup is done inside
                ' an initialization bracket that EndInit completes.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
