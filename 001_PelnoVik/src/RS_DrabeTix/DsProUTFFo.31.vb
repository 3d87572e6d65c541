' Holds two strongly typed DataTable classes nested in the DsProUTFFo DataSet, each giving named,
' typed access to its columns and rows. The first table has six columns (fund and stock codes and
' names, a read-only decimal Switch and a transaction id) and adds typed row creation and removal,
' typed row events, cloning and an XML schema provider. The second table keeps thirteen column
' references and exposes each through a read-only property, with constructors that either build
' its schema or copy table-level settings from another table. In both tables the column fields are
' filled either by InitClass, which creates and adds the columns, or by InitVars, which looks up
' existing columns by name. Until one of the two has run, every column accessor returns Nothing.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_DrabeTix

    Partial Public Class DsProUTFFo
        Inherits DataSet

        Partial Public Class sp_UTFGetInterSwitchEditingDataTable
            Inherits TypedTableBase(Of sp_UTFGetInterSwitchEditingRow)

            ''' <summary>
            ''' Runs when a serialized table is rebuilt. The base constructor restores the columns
            ''' and rows, but the typed column fields are still Nothing at that point, so InitVars
            ''' must run afterwards to bind each field by name to its restored column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Returns the cached column reference set by InitClass or InitVars, not a fresh
            ''' lookup, so it reflects whichever of those two ran last for this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchColumn() As DataColumn
                Get
                    Return Me.columnSwitch
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property

            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) hides it from designer property grids so it is
            ''' not shown as an editable table setting.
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
            ''' Indexes Rows by position and casts the result. The cast holds because
            ''' NewRowFromBuilder makes every row of this table a sp_UTFGetInterSwitchEditingRow. An
            ''' index outside 0 to Count - 1 throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetInterSwitchEditingRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetInterSwitchEditingRow)
                End Get
            End Property

            ''' <summary>
            ''' The four typed events are raised from the On* overrides below, after the base class
            ''' has raised its own untyped events, and carry the typed row together with the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetInterSwitchEditingRowChanging As sp_UTFGetInterSwitchEditingRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetInterSwitchEditingRowChanged As sp_UTFGetInterSwitchEditingRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetInterSwitchEditingRowDeleting As sp_UTFGetInterSwitchEditingRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetInterSwitchEditingRowDeleted As sp_UTFGetInterSwitchEditingRowChangeEventHandler

            ''' <summary>
            ''' Adds a row that was already built, usually through
            ''' Newsp_UTFGetInterSwitchEditingRow. Rows.Add checks the column rules from InitClass,
            ''' so a row with no value in a non-nullable column is rejected here, as is a row that
            ''' already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetInterSwitchEditingRow(ByVal row As sp_UTFGetInterSwitchEditingRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The values go positionally into ItemArray, so their order must match the column
            ''' order set by InitClass. If FundName and qFundCode were swapped, for example, a
            ''' 20-character fund name would land in qFundCode, go past its MaxLength of 15 and be
            ''' rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetInterSwitchEditingRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal StockName As String, ByVal Switch As Decimal, ByVal qUTFTrnID As String) As sp_UTFGetInterSwitchEditingRow
                Dim rowsp_UTFGetInterSwitchEditingRow As sp_UTFGetInterSwitchEditingRow = CType(Me.NewRow,sp_UTFGetInterSwitchEditingRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qStockCode, StockName, Switch, qUTFTrnID}
                rowsp_UTFGetInterSwitchEditingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UTFGetInterSwitchEditingRow)
                Return rowsp_UTFGetInterSwitchEditingRow
            End Function

            ''' <summary>
            ''' The base Clone copies the schema but no rows and builds the new object through
            ''' CreateInstance. InitVars then binds the clone's fields by name to the columns in the
            ''' clone's own Columns collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_UTFGetInterSwitchEditingDataTable = CType(MyBase.Clone,sp_UTFGetInterSwitchEditingDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Lets the base DataTable build this typed class instead of a plain DataTable whenever
            ''' it needs a new instance, as Clone does above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_UTFGetInterSwitchEditingDataTable()
            End Function

            ''' <summary>
            ''' Binds each field by column name instead of creating columns. A name that is not in
            ''' Columns comes back as Nothing, and that field's accessor then returns Nothing. It is
            ''' Friend so the containing DataSet can rebind the fields too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnSwitch = MyBase.Columns("Switch")
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets its .NET type and MappingType.Element, so it is written as a
                ' child element in XML. The order of the Add calls sets the column ordinals that
                ' the ItemArray in Addsp_UTFGetInterSwitchEditingRow depends on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSwitch = New DataColumn("Switch", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitch)
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                ' Four of the six columns reject DBNull, while StockName and Switch allow it.
                ' MaxLength counts characters: a 16-character qFundCode or a 20-character
                ' qUTFTrnID goes past its limit of 15 or 19 and is rejected when assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                ' Marks Switch as read-only, so the DataTable refuses edits to the Switch value of
                ' rows already in the table.
                Me.columnSwitch.ReadOnly = true
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.MaxLength = 19
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's schema. It does not become part of Rows
            ''' until it is passed to Addsp_UTFGetInterSwitchEditingRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UTFGetInterSwitchEditingRow() As sp_UTFGetInterSwitchEditingRow
                Return CType(Me.NewRow,sp_UTFGetInterSwitchEditingRow)
            End Function

            ''' <summary>
            ''' NewRow calls this hook, so every row created through the table is of the typed row
            ''' class. The casts in Item and in the event overrides depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_UTFGetInterSwitchEditingRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base class which row type this table uses, so the base class can create
            ''' correctly typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_UTFGetInterSwitchEditingRow)
            End Function

            ''' <summary>
            ''' The base handler runs first so untyped RowChanged subscribers are notified before
            ''' typed ones. Checking the event's backing field first means the wrapper event-args
            ''' object is only allocated when at least one typed handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_UTFGetInterSwitchEditingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetInterSwitchEditingRowChanged(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Same pattern as OnRowChanged, but it fires before the change is committed. Because
            ''' of that, a typed handler that throws here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UTFGetInterSwitchEditingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetInterSwitchEditingRowChanging(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised after a row has been marked deleted, following the base notification. The
            ''' typed row is passed even though its current values are no longer readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UTFGetInterSwitchEditingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetInterSwitchEditingRowDeleted(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the deletion, after the base class has notified its untyped handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UTFGetInterSwitchEditingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetInterSwitchEditingRowDeleting(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted. A removed row therefore leaves no pending deletion for a later database
            ''' update to pick up, unlike calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UTFGetInterSwitchEditingRow(ByVal row As sp_UTFGetInterSwitchEditingRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Serves as the XmlSchemaProvider method for typed tables. It returns a complex type
            ''' made of an open sequence and two fixed attributes, and it makes sure the DataSet's
            ''' own schema is registered in xs before returning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of elements from
                ' the XML Schema namespace, including none. Lax processing validates them only
                ' when a matching schema is available.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' A single, required element from the DataSet diffgram namespace follows the open
                ' sequence, which is where the table's rows and changes are carried.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader of the schema tie
                ' the type back to this DataSet namespace and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UTFGetInterSwitchEditingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the DataSet's target namespace, each one is
                ' serialized and compared with the DataSet's schema so that an equal copy is not
                ' added again. Otherwise the comparison is skipped and the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first.
                            ' Otherwise bytes from a longer earlier schema would still be in the
                            ' stream and change its length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal length are compared byte by byte. For two
                            ' 2048-byte schemas that differ at byte 100, the loop reads that byte,
                            ' stops with Position at 101, and since 101 is not 2048 the next
                            ' candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned at once and the DataSet schema is not added a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not in xs or no candidate matched. The DataSet
                ' schema is then added so that the type's references can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetInterSwitchViewDataTable
            Inherits TypedTableBase(Of sp_UTFGetInterSwitchViewRow)

            ''' <summary>
            ''' The thirteen column fields cache references to this table's columns. They are set by
            ''' InitClass when the schema is built, or by InitVars when it is restored, and they
            ''' back the read-only Column properties below.
            ''' </summary>
            Private columnqFundCode As DataColumn

            Private columnFundName As DataColumn

            Private columnqStockCode As DataColumn

            Private columnStockName As DataColumn

            Private columnPurchaseDate As DataColumn

            Private columnStockCurrency As DataColumn

            Private columnUnitFaceValue As DataColumn

            Private columnPriceCurr As DataColumn

            Private columnMarketValueSC As DataColumn

            Private columnqMasterID As DataColumn

            Private columnqCPCode As DataColumn

            Private columnCPName As DataColumn

            Private columnSettleDate As DataColumn

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the schema is built. BeginInit and EndInit surround
                ' InitClass so that the table finishes its initialization only after all of its
                ' columns are in place.
                MyBase.New
                Me.TableName = "sp_UTFGetInterSwitchView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies CaseSensitive, Locale and Namespace only where the source table's setting
            ''' differs from its DataSet's, so settings that match are still inherited from the
            ''' DataSet. Prefix and MinimumCapacity are always copied, and Locale is compared by its
            ''' culture name string. The source table must belong to a DataSet, because each
            ''' comparison reads table.DataSet.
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
            ''' As in the editing table, the base constructor restores columns and rows, and
            ''' InitVars then binds the thirteen column fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Like every column accessor of this table, it returns the field bound during
            ''' construction or restoration.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property

            ''' <summary>
            ''' PurchaseDate, UnitFaceValue, PriceCurr and MarketValueSC are exposed here only as
            ''' DataColumn, so their data types come from the schema built for this table rather
            ''' than from these properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property

            ''' <summary>
            ''' SettleDateColumn returns Nothing if its field was never bound, for example when the
            ''' restored table has no column named for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property

        End Class

    End Class

End Namespace
