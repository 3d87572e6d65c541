' Defines typed tables nested in the DsProGenBo DataSet: one holds daily transaction rows with
' fixed column types, lengths, read-only flags and null rules, and the other holds six trade
' columns (security, side, quantity, account, price, broker). The first table overrides row
' creation so that NewRow, the indexers and the typed events can cast a DataRow to its own row
' class. Column fields are filled in one of two ways: InitClass builds new columns, and InitVars
' looks up existing ones by name after cloning or deserialization. The typed accessors return
' those fields, so one of the two must have run before they are used. The XML schema provider adds
' the DataSet schema to a schema set at most once and describes a table as an open sequence of
' schema content followed by diffgram content.
Namespace RS_GarleNo
Partial Class DsProGenBo
    Inherits System.Data.DataSet

    Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)

        ''' <summary>
        ''' Builds the columns in a fixed order, from Type to INTEREST_AMT_ACCRUED, and then applies
        ''' the constraints; positional access such as ItemArray depends on that order. Every column
        ''' maps to an XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            ' The column name contains a slash and spaces, so the field is named
            ' _columnCustody_A_C; the two extended properties record both the field name and the
            ' user-facing column name so the link between them is kept. Buyer / Seller below
            ' follows the same pattern.
            Me._columnCustody_A_C = New Global.System.Data.DataColumn("Custody A/C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
            Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
            MyBase.Columns.Add(Me._columnCustody_A_C)
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN)
            ' Quantities and amounts are Decimal while PRICE is Double, so code reading these
            ' columns must convert to matching types before doing arithmetic.
            Me.columnNo_of_Shares = New Global.System.Data.DataColumn("No of Shares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_of_Shares)
            Me.columnTrade_Date = New Global.System.Data.DataColumn("Trade Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Date)
            Me.columnSett_Date = New Global.System.Data.DataColumn("Sett Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSett_Date)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE)
            Me.columnNet_Sett_Amount = New Global.System.Data.DataColumn("Net Sett Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Sett_Amount)
            Me.columnNon_Billable = New Global.System.Data.DataColumn("Non Billable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNon_Billable)
            Me.columnGlobal_Agent = New Global.System.Data.DataColumn("Global Agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Agent)
            Me._columnBuyer___Seller = New Global.System.Data.DataColumn("Buyer / Seller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBuyer___Seller")
            Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_UserColumnName", "Buyer / Seller")
            MyBase.Columns.Add(Me._columnBuyer___Seller)
            Me.columnClearing_Broker = New Global.System.Data.DataColumn("Clearing Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearing_Broker)
            Me.columnPSET = New Global.System.Data.DataColumn("PSET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSET)
            Me.columnSTAMPDUTY = New Global.System.Data.DataColumn("STAMPDUTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMPDUTY)
            Me.columnBROKERAGE = New Global.System.Data.DataColumn("BROKERAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROKERAGE)
            Me.columnGST_BROKERAGE = New Global.System.Data.DataColumn("GST BROKERAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_BROKERAGE)
            Me.columnCLEARING_FEE = New Global.System.Data.DataColumn("CLEARING FEE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLEARING_FEE)
            Me.columnGST_CLEARING_FEES = New Global.System.Data.DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
            Me.columnINTEREST_AMT_ACCRUED = New Global.System.Data.DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
            ' Constraints are applied only after every column exists. A ReadOnly column rejects
            ' value changes once its row is in the table, so these columns are meant to be filled
            ' by loading rather than by editing. MaxLength caps string length: Type allows 1
            ' character, so assigning "AB" throws an ArgumentException.
            Me.columnType.ReadOnly = True
            Me.columnType.MaxLength = 1
            Me._columnCustody_A_C.ReadOnly = True
            Me._columnCustody_A_C.MaxLength = 21
            Me.columnRefNo.ReadOnly = True
            Me.columnRefNo.MaxLength = 19
            ' ISIN stays writable but rejects nulls, so a row whose ISIN is still DBNull is
            ' refused with NoNullAllowedException when it is added.
            Me.columnISIN.AllowDBNull = False
            Me.columnISIN.MaxLength = 50
            Me.columnNo_of_Shares.ReadOnly = True
            Me.columnTrade_Date.ReadOnly = True
            Me.columnTrade_Date.MaxLength = 30
            Me.columnSett_Date.ReadOnly = True
            Me.columnSett_Date.MaxLength = 30
            Me.columnPRICE.ReadOnly = True
            Me.columnNet_Sett_Amount.ReadOnly = True
            Me.columnNon_Billable.ReadOnly = True
            Me.columnNon_Billable.MaxLength = 1
            Me.columnGlobal_Agent.ReadOnly = True
            Me.columnGlobal_Agent.MaxLength = 8
            Me._columnBuyer___Seller.ReadOnly = True
            Me._columnBuyer___Seller.MaxLength = 1
            Me.columnClearing_Broker.ReadOnly = True
            Me.columnClearing_Broker.MaxLength = 1
            Me.columnPSET.ReadOnly = True
            Me.columnPSET.MaxLength = 8
            ' STAMPDUTY, BROKERAGE and CLEARING_FEE are, with ISIN, the only four columns left
            ' writable, and all four reject nulls; all four must be set on a new row before it is
            ' added.
            Me.columnSTAMPDUTY.AllowDBNull = False
            Me.columnBROKERAGE.AllowDBNull = False
            Me.columnGST_BROKERAGE.ReadOnly = True
            Me.columnCLEARING_FEE.AllowDBNull = False
            Me.columnGST_CLEARING_FEES.ReadOnly = True
            Me.columnINTEREST_AMT_ACCRUED.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds. The returned row is
            ' detached: it is not in Rows until it is added, and the four non-null columns must be
            ' filled before that.
            Return CType(Me.NewRow, sp_RENNOTIA_DailyTransactionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow and during loading. This override is what makes every row in the
            ' table an sp_RENNOTIA_DailyTransactionRow and lets the CType casts succeed.
            Return New sp_RENNOTIA_DailyTransactionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it whenever it builds
            ' arrays of rows.
            Return GetType(sp_RENNOTIA_DailyTransactionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged event fires before the typed
            ' one. The hidden backing delegate is checked so that the typed event args and the
            ' cast are only built when a handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the notification raised before a change is
            ' applied; an exception thrown by a handler propagates to the code that is making the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted fires after the row state has become Deleted, so a handler that reads the
            ' row's current values throws; it must read DataRowVersion.Original instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked Deleted, so handlers can still read its
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so a later
            ' adapter update sends no delete for it. Use the row's Delete method when the database
            ' should see the removal.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that describes this table for XML serialization, and makes
        ''' sure the DataSet's own schema is in the caller's schema set. The method is Shared and
        ''' creates a throwaway DsProGenBo only to read its namespace and schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows any number of elements from the XML Schema namespace (MinOccurs 0, MaxOccurs
            ' Decimal.MaxValue, meaning unbounded) with lax validation, so an inline schema can
            ' come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires exactly one element from the diffgram namespace (MinOccurs 1, MaxOccurs
            ' left at its default of 1), which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes give the DataSet namespace and this table's type name, so a
            ' reader can map the XML back to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added at most once. If the set already holds schemas under the
            ' same target namespace, each one is serialized and compared byte for byte with this
            ' schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that each candidate is written from position
                        ' 0 with no bytes left over from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; only schemas of the
                        ' same length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' ReadByte advances both streams. For two 100-byte schemas that first
                            ' differ at byte 40, the loop stops with s1.Position at 41, which is
                            ' not 100, so there is no match. Identical schemas run the loop until
                            ' Position reaches 100.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Only a full match returns early, which skips the Add below and
                            ' leaves the set unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the target namespace was absent from the set or no schema under it
            ' matched exactly.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)

        ''' <summary>
        ''' Like the other column fields, this one stays Nothing until InitVars assigns it, and the
        ''' matching accessor property returns it directly.
        ''' </summary>
        Private columnSecurity As Global.System.Data.DataColumn

        Private columnSide As Global.System.Data.DataColumn

        Private columnQuantity As Global.System.Data.DataColumn

        Private columnAccount As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnBroker As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before the columns are built. BeginInit and EndInit wrap InitClass so
        ''' that the table finishes its setup as a single batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "sp_BBG_ZALRORENTranBndEqtCis"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table, which must belong to a DataSet because that
        ''' DataSet's CaseSensitive, Locale and Namespace are read. Each of those three is copied
        ''' only when it differs from the DataSet's value, so otherwise this table keeps inheriting
        ''' it from the DataSet that contains it. Prefix and MinimumCapacity are copied every time;
        ''' no columns or rows are copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so "en-US" against "en-GB" counts as a
            ' difference and is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialized data, and InitVars then
            ' rebinds the column fields, which would otherwise stay Nothing.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitVars, so callers can use the column object without
                ' looking it up by string; it is Nothing if InitVars has not run.
                Return Me.columnSecurity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSide
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BrokerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) keeps this property out of designer property grids; its value
                ' is the same as Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
            Get
                ' An index outside 0 to Count-1 throws, and the cast throws InvalidCastException
                ' if the stored row is not of the typed class.
                Return CType(Me.Rows(index), sp_BBG_ZALRORENTranBndEqtCisRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events share one typed handler type and follow the
        ''' Changing/Changed/Deleting/Deleted pattern of the first table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
            ' Adds a row already created for this table, for example by NewRow. Adding a row that
            ' is already in this table or belongs to another table throws.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
            Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow, sp_BBG_ZALRORENTranBndEqtCisRow)
            ' ItemArray assigns values by position, so this array's order must match the table's
            ' column order. The row is added and then returned, so the caller keeps a reference to
            ' it.
            Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
            rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
            Return rowsp_BBG_ZALRORENTranBndEqtCisRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance created by CreateInstance. The
            ' cloned columns are new objects, so InitVars rebinds the fields to them.
            Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone, sp_BBG_ZALRORENTranBndEqtCisDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this when it needs a fresh empty instance, which is why Clone
            ' yields this typed table rather than a plain DataTable.
            Return New sp_BBG_ZALRORENTranBndEqtCisDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Columns are looked up by exact name; a name that is not found leaves its field
            ' Nothing instead of throwing, and the failure only shows later as a null column.
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnBroker = MyBase.Columns("Broker")
        End Sub

    End Class

End Class
End Namespace
