' Defines typed DataTable classes nested inside the DsProGenBo DataSet, each holding rows of one
' stored-procedure result set with strongly typed columns. The daily transaction table builds its
' columns, lengths, null rules and read-only flags, raises typed row events after the base table's
' handling, and publishes an XML schema type that registers the dataset schema once per schema
' set. The second transaction table binds its column fields by name through InitVars, which its
' serialization constructor and Clone both call so the typed column properties point at the
' columns the table actually holds. Rows are created through NewRow and become typed because
' NewRowFromBuilder constructs the table's own row class.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_LimitEngine

    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet

        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)

            ''' <summary>
            ''' Creates every column of the daily transaction table and then applies its
            ''' constraints; the order of the Columns.Add calls fixes each column's ordinal, so any
            ''' ItemArray or positional access depends on this sequence staying unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                ' Names containing a slash or spaces cannot be used as field names, so the field
                ' carries underscores while the column keeps its display name; the two extended
                ' properties record both spellings for the column.
                Me._columnCustody_A_C = New Global.System.Data.DataColumn("Custody A/C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
                MyBase.Columns.Add(Me._columnCustody_A_C)
                Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefNo)
                Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                ' Share counts are stored as Decimal, so fractional quantities are representable
                ' here.
                Me.columnNo_of_Shares = New Global.System.Data.DataColumn("No of Shares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNo_of_Shares)
                ' Trade and settlement dates are held as text of up to 30 characters, so sorting
                ' or date arithmetic on them needs the string parsed first.
                Me.columnTrade_Date = New Global.System.Data.DataColumn("Trade Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Date)
                Me.columnSett_Date = New Global.System.Data.DataColumn("Sett Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSett_Date)
                ' PRICE is a Double while the amount and fee columns are Decimal, so mixing them
                ' in arithmetic needs an explicit conversion.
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
                ' Both GST columns and the accrued interest column are Integer, so any value
                ' written to them must be a whole number within the Int32 range.
                Me.columnGST_BROKERAGE = New Global.System.Data.DataColumn("GST BROKERAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_BROKERAGE)
                Me.columnCLEARING_FEE = New Global.System.Data.DataColumn("CLEARING FEE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLEARING_FEE)
                Me.columnGST_CLEARING_FEES = New Global.System.Data.DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
                Me.columnINTEREST_AMT_ACCRUED = New Global.System.Data.DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
                ' ReadOnly columns accept a value on a new, detached row, but once the row is in
                ' the table any attempt to change them throws a ReadOnlyException.
                Me.columnType.ReadOnly = True
                ' MaxLength makes the table reject longer strings; for example, a two-character
                ' Type value throws an ArgumentException because the limit here is one character.
                Me.columnType.MaxLength = 1
                Me._columnCustody_A_C.ReadOnly = True
                Me._columnCustody_A_C.MaxLength = 21
                Me.columnRefNo.ReadOnly = True
                Me.columnRefNo.MaxLength = 19
                ' ISIN is one of four columns that refuse DBNull; adding a row with ISIN,
                ' STAMPDUTY, BROKERAGE or CLEARING FEE left empty throws a NoNullAllowedException,
                ' and these four are also the only ones that stay editable after the row is added.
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
                Me.columnSTAMPDUTY.AllowDBNull = False
                Me.columnBROKERAGE.AllowDBNull = False
                Me.columnGST_BROKERAGE.ReadOnly = True
                Me.columnCLEARING_FEE.AllowDBNull = False
                Me.columnGST_CLEARING_FEES.ReadOnly = True
                Me.columnINTEREST_AMT_ACCRUED.ReadOnly = True
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not part of Rows until it is
            ''' added, and the cast succeeds because NewRowFromBuilder builds the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
                Return CType(Me.NewRow, sp_RENNOTIA_DailyTransactionRow)
            End Function

            ''' <summary>
            ''' The base DataTable calls this whenever it needs a new row, which is what makes
            ''' NewRow return sp_RENNOTIA_DailyTransactionRow instead of a plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RENNOTIA_DailyTransactionRow(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class to the base table so that row arrays it creates
            ''' internally have the right element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RENNOTIA_DailyTransactionRow)
            End Function

            ''' <summary>
            ''' The four row-event overrides share one pattern: let the base table raise its untyped
            ''' event first, then raise the typed event carrying the cast row and the same
            ''' DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate of the event is Nothing when no handler is attached,
                ' so the typed event arguments are only built when someone is listening.
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row, sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so RejectChanges cannot bring it back and an adapter update will not see it
            ''' as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Supplies the XML schema type that represents this table during XmlSerializer schema
            ''' export, and makes sure the dataset's own schema is present in the given schema set
            ''' exactly once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance provides the namespace value and the serializable
                ' schema used below.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' leaving room for an inline schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where the row data itself travels.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes identify the dataset namespace and the concrete table type
                ' name that the serialized content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When the set already holds schemas for the dataset's target namespace, each one
                ' is compared byte by byte with the dataset schema before deciding whether to add
                ' it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused for every candidate, while s2 is truncated
                        ' and rewritten for each schema in the set.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' loop only runs for equal lengths; for example, 812 bytes against 790
                            ' skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' The loop stops at the end of s1 or at the first differing byte;
                                ' with a difference at the fifth byte, s1.Position ends at 5,
                                ' short of the length, and the candidate is rejected.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' Both streams are closed here even when the matching branch returns early
                        ' from inside the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or none matched byte for byte,
                ' so the dataset schema is added before the type is returned.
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
            ''' Public constructor for a standalone table: it sets the table name and builds the
            ''' columns between BeginInit and EndInit so the schema is finished before anything uses
            ''' it.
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
            ''' Copies settings from an untyped table; case sensitivity, locale and namespace are
            ''' copied only where they differ from the owning DataSet, so values the table merely
            ''' inherits are left inherited here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                ' table.DataSet is read without a check, so the source table is expected to belong
                ' to a DataSet when this constructor runs.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Deserialization restores the columns through the base constructor, after which
            ''' InitVars binds the typed column fields to them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
                Get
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

            ''' <summary>
            ''' Hidden from property grids; it is simply the number of rows in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Indexes the row collection by position and casts to the typed row; an index outside
            ''' 0 to Count minus 1 throws before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
                Get
                    Return CType(Me.Rows(index), sp_BBG_ZALRORENTranBndEqtCisRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised with the row already cast to
            ''' sp_BBG_ZALRORENTranBndEqtCisRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler

            ''' <summary>
            ''' Adds a row created from this table; a row that already belongs to a table, or one
            ''' that breaks a column constraint, makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds, fills and appends a row in one call and returns it so the caller can keep
            ''' using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
                Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow, sp_BBG_ZALRORENTranBndEqtCisRow)
                ' ItemArray assigns the values by column position, so this array's order must
                ' match the order of the Columns collection; swapping two parameters of the same
                ' type would silently store them in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
                rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
                Return rowsp_BBG_ZALRORENTranBndEqtCisRow
            End Function

            ''' <summary>
            ''' Copies the schema without rows, then rebinds the column fields on the copy so its
            ''' typed column properties refer to the copy's own columns and not to this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone, sp_BBG_ZALRORENTranBndEqtCisDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Called by the base table when it needs a fresh instance, for example during Clone,
            ''' so the copy keeps this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_BBG_ZALRORENTranBndEqtCisDataTable()
            End Function

            ''' <summary>
            ''' Looks up each column field by name; a name missing from Columns leaves its field
            ''' Nothing, so the matching Column property would then return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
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
