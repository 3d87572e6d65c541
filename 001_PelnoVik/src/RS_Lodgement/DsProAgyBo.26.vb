' Defines strongly typed DataTables for a DataSet. Each table pairs private DataColumn fields with
' read-only accessors, helpers that build, add, find and remove rows, and row events that wrap the
' base DataTable notifications. The commission-transaction table keys its rows on Contract plus
' TrnDate, and that key is both the primary key and the basis of FindByContractTrnDate. Its column
' fields are filled either by InitClass, which builds the schema, or by InitVars, which looks the
' columns up by name after cloning. GetTypedTableSchema supplies the XML schema type when the
' table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits DataSet

    Partial Public Class _AgentMiscCommTrnDataTable
        Inherits TypedTableBase(Of _AgentMiscCommTrnRow)

        ''' <summary>
        ''' Returns the field that InitClass or InitVars assigned. It is Nothing until one of them
        ''' has run, and the same holds for every column accessor in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Map_DealerColumn() As DataColumn
            Get
                Return Me.columnMap_Dealer
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Map_DlrSubCdColumn() As DataColumn
            Get
                Return Me.columnMap_DlrSubCd
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CommAmtColumn() As DataColumn
            Get
                Return Me.columnCommAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property MCommAmtColumn() As DataColumn
            Get
                Return Me.columnMCommAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CurrencyColumn() As DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CalcFlagColumn() As DataColumn
            Get
                Return Me.columnCalcFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        ''' <summary>
        ''' Counts everything in Rows. That includes rows marked Deleted but not yet accepted, so
        ''' the number can be higher than the count of live rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is passed straight to the row collection. An index outside 0 to Count-1 throws
        ''' there, and the cast succeeds because NewRowFromBuilder only creates typed rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentMiscCommTrnRow
            Get
                Return CType(Me.Rows(index), _AgentMiscCommTrnRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events below are raised only from the OnRow overrides in this class, and each
        ''' one fires after the base notification has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _AgentMiscCommTrnRowChanging As _AgentMiscCommTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _AgentMiscCommTrnRowChanged As _AgentMiscCommTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _AgentMiscCommTrnRowDeleting As _AgentMiscCommTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _AgentMiscCommTrnRowDeleted As _AgentMiscCommTrnRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and must not already be attached. Adding it
        ''' enforces Constraint1, so a duplicate Contract and TrnDate pair throws instead of being
        ''' added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Add_AgentMiscCommTrnRow(ByVal row As _AgentMiscCommTrnRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The parameter order matches the order in
        ''' which InitClass adds the columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Add_AgentMiscCommTrnRow(ByVal TrnID As String, ByVal Source As String, ByVal Contract As String, ByVal TrnDate As Date, ByVal qAgentCode As String, ByVal Map_Dealer As String, ByVal Map_DlrSubCd As String, ByVal CommAmt As Decimal, ByVal MCommAmt As Decimal, ByVal Currency As String, ByVal CalcFlag As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _AgentMiscCommTrnRow
            Dim row_AgentMiscCommTrnRow As _AgentMiscCommTrnRow = CType(Me.NewRow, _AgentMiscCommTrnRow)
            ' There are 13 values, in the same order as the Columns.Add calls in InitClass.
            ' Reordering either side would silently put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {TrnID, Source, Contract, TrnDate, qAgentCode, Map_Dealer, Map_DlrSubCd, CommAmt, MCommAmt, Currency, CalcFlag, KeyInDate, KeyInBy}
            ' Setting ItemArray while the row is still detached fills every column before Rows.Add
            ' runs the constraint and null checks once.
            row_AgentMiscCommTrnRow.ItemArray = columnValuesArray
            ' This is where a repeated key fails. For example, adding Contract "C1" with a TrnDate
            ' that an existing row already holds violates Constraint1, and the row is never added.
            Me.Rows.Add(row_AgentMiscCommTrnRow)
            Return row_AgentMiscCommTrnRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByContractTrnDate(ByVal Contract As String, ByVal TrnDate As Date) As _AgentMiscCommTrnRow
            ' Searches the primary key set by Constraint1. The values must be given as Contract
            ' then TrnDate, matching the key's column order, and the result is Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {Contract, TrnDate}), _AgentMiscCommTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into the instance returned by CreateInstance but
            ' does not touch this class's column fields.
            Dim cln As _AgentMiscCommTrnDataTable = CType(MyBase.Clone, _AgentMiscCommTrnDataTable)
            ' Points the clone's column fields at its own columns, so its accessors do not return
            ' Nothing.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New _AgentMiscCommTrnDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name. A name the table does not hold returns Nothing, so
        ''' renaming a column in InitClass without changing it here leaves that accessor empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnTrnID = MyBase.Columns("TrnID")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnContract = MyBase.Columns("Contract")
            Me.columnTrnDate = MyBase.Columns("TrnDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnMap_Dealer = MyBase.Columns("Map_Dealer")
            Me.columnMap_DlrSubCd = MyBase.Columns("Map_DlrSubCd")
            Me.columnCommAmt = MyBase.Columns("CommAmt")
            Me.columnMCommAmt = MyBase.Columns("MCommAmt")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnCalcFlag = MyBase.Columns("CalcFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes the column positions that the ItemArray
            ' in Add_AgentMiscCommTrnRow depends on.
            Me.columnTrnID = New DataColumn("TrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnID)
            Me.columnSource = New DataColumn("Source", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnContract = New DataColumn("Contract", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract)
            Me.columnTrnDate = New DataColumn("TrnDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDate)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnMap_Dealer = New DataColumn("Map_Dealer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_Dealer)
            Me.columnMap_DlrSubCd = New DataColumn("Map_DlrSubCd", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_DlrSubCd)
            Me.columnCommAmt = New DataColumn("CommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAmt)
            Me.columnMCommAmt = New DataColumn("MCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCommAmt)
            Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCalcFlag = New DataColumn("CalcFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes Contract plus TrnDate the table's primary key. That is what
            ' allows Rows.Find and rejects duplicate pairs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnContract, Me.columnTrnDate}, True))
            ' Only TrnID, Contract and TrnDate refuse DBNull, so every other column may be left
            ' empty when a row is added.
            Me.columnTrnID.AllowDBNull = False
            Me.columnTrnID.MaxLength = 100
            Me.columnSource.MaxLength = 25
            Me.columnContract.AllowDBNull = False
            Me.columnContract.MaxLength = 100
            Me.columnTrnDate.AllowDBNull = False
            Me.columnqAgentCode.MaxLength = 15
            Me.columnMap_Dealer.MaxLength = 15
            Me.columnMap_DlrSubCd.MaxLength = 15
            ' Strings longer than MaxLength are rejected when assigned. A three-letter code fits
            ' in Currency, while a four-character value throws.
            Me.columnCurrency.MaxLength = 3
            Me.columnKeyInBy.MaxLength = 50
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function New_AgentMiscCommTrnRow() As _AgentMiscCommTrnRow
            Return CType(Me.NewRow, _AgentMiscCommTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _AgentMiscCommTrnRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_AgentMiscCommTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first. Subscribers to the untyped DataTable events are
            ' therefore notified before the typed event below.
            MyBase.OnRowChanged(e)
            ' This is the event's hidden backing field. It is Nothing while no handler is
            ' attached, and then no event-argument object is created.
            If (Not (Me._AgentMiscCommTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentMiscCommTrnRowChanged(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row, _AgentMiscCommTrnRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed, so an exception thrown by a handler of either
            ' event stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentMiscCommTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentMiscCommTrnRowChanging(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row, _AgentMiscCommTrnRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers can check its RowState
            ' but cannot read its current column values.
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentMiscCommTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentMiscCommTrnRowDeleted(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row, _AgentMiscCommTrnRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before deletion completes, letting handlers inspect the row's values while
            ' they are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentMiscCommTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentMiscCommTrnRowDeleting(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row, _AgentMiscCommTrnRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Remove_AgentMiscCommTrnRow(ByVal row As _AgentMiscCommTrnRow)
            ' Rows.Remove deletes the row and accepts that change at once. The removal is
            ' therefore not recorded as a pending delete, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Called through XmlSchemaProviderAttribute when the table is XML-serialized. It returns a
        ''' type that accepts schema content plus one diffgram section, and it makes sure the
        ''' DataSet's schema is registered in xs exactly once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type_ As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The element from the XML Schema namespace may appear any number of times, including
            ' none, because MaxOccurs is set to Decimal.MaxValue.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, and MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the DataSet's namespace and the type-name attribute
            ' to this table's class name, so readers can tell which typed table to build.
            attribute1.FixedValue = ds.Namespace
            type_.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AgentMiscCommTrnDataTable"
            type_.Attributes.Add(attribute2)
            type_.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared by their serialized bytes, not by object identity, because xs
            ' may hold a different instance of an identical schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' Writes the DataSet schema into s1 once. Each candidate in the loop is then
                    ' compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Xml.Schema.XmlSchema)
                        ' Clears s2 so that a shorter candidate does not keep bytes left over from
                        ' a longer earlier one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first mismatch or when s1 runs out. For example, with two 500-byte
                            ' streams that differ at the 120th byte, the loop leaves s1 at
                            ' position 120, which is not 500.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Every byte matched, so the identical schema is already in xs.
                            ' Returning here skips the Add below and avoids a duplicate entry.
                            If (s1.Position = s1.Length) Then
                                Return type_
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this target namespace or none of them matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type_
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
        Inherits TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)

        ''' <summary>
        ''' This column field and the others below back the matching Column accessors. They stay
        ''' Nothing until the table's columns have been set up.
        ''' </summary>
        Private columnAccountCAT As DataColumn

        Private columnAgencySharingRate As DataColumn

        Private columnAgentRank As DataColumn

        Private columnCloseDate As DataColumn

        Private columnCovenantCode As DataColumn

        Private columnCovenantLevel As DataColumn

        Private columnEntryFlag As DataColumn

        Private columnKeyInBy As DataColumn

        Private columnKeyInDate As DataColumn

        Private columnOverrideBasis As DataColumn

        Private columnOverrideComm As DataColumn

        Private columnOverrideRate As DataColumn

        Private columnPaymentFlag As DataColumn

        Private columnPaymentID As DataColumn

        Private columnSubAgentRank As DataColumn

        Private columnSubAgentSales As DataColumn

        Private columnSubAgentSalesComm As DataColumn

        Private columnTotalSalesComm As DataColumn

        Private columnqAgentcode As DataColumn

        Private columnqCommAssetClass As DataColumn

        Private columnqCurrencyCode As DataColumn

        Private columnqEventTrxID As DataColumn

        Private columnqFundCode As DataColumn

        Private columnqOverrideID As DataColumn

        Private columnqSubAgentcode As DataColumn

        Private columnAccPolicyNo As DataColumn

        Private columnOverrideCommTax As DataColumn

        Private columnSubAgentSalesCommTax As DataColumn

        Private columnTotalSalesCommTax As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' The TableName must be set before the columns are built, because the table is looked
            ' up by this name when it is placed in a DataSet.
            Me.TableName = "sp_GetAgentListing_OverrideHistory"
            ' BeginInit and EndInit wrap InitClass, so the column and constraint setup is applied
            ' as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the DataSet's value, so that
            ' otherwise it keeps following whichever DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. A table using its DataSet's culture
            ' therefore keeps inheriting it instead of pinning a copy.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The same rule applies to Namespace: it is set only when the source table overrides
            ' its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' Deserialization does not run InitClass, so the column fields have to be rebound by
            ' name here. Without this, every accessor would return Nothing.
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AccountCATColumn() As DataColumn
            Get
                Return Me.columnAccountCAT
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AgencySharingRateColumn() As DataColumn
            Get
                Return Me.columnAgencySharingRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AgentRankColumn() As DataColumn
            Get
                Return Me.columnAgentRank
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CloseDateColumn() As DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CovenantCodeColumn() As DataColumn
            Get
                Return Me.columnCovenantCode
            End Get
        End Property

    End Class

End Class
End Namespace
