' Two typed tables of rows are declared inside the DsProGenBo dataset: one with twenty typed,
' constrained columns for daily transaction rows, and one with six columns. Each table keeps its
' DataColumn objects in private fields so that typed accessors need no name lookup. Fresh tables
' set those fields while building the columns. Cloned or deserialized tables rebind them by column
' name in InitVars, so the names used in both places must stay in step. The DataTable base raises
' row change notifications, and each table forwards them as typed events. GetTypedTableSchema
' supplies the XML schema type for serialization and adds the dataset's schema to a schema set
' unless an identical copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            ''' <summary>
            ''' Column fields are assigned once, in InitClass, and the rest of the table reads them
            ''' from there instead of looking columns up by name.
            ''' </summary>
            Private columnType As DataColumn
            
            ''' <summary>
            ''' The field carries a leading underscore because the column name "Custody A/C" holds
            ''' characters that cannot appear in an identifier; InitClass records this field name in
            ''' the column's extended properties.
            ''' </summary>
            Private _columnCustody_A_C As DataColumn
            
            Private columnRefNo As DataColumn
            
            Private columnISIN As DataColumn
            
            Private columnNo_of_Shares As DataColumn
            
            Private columnTrade_Date As DataColumn
            
            Private columnSett_Date As DataColumn
            
            Private columnPRICE As DataColumn
            
            Private columnNet_Sett_Amount As DataColumn
            
            Private columnNon_Billable As DataColumn
            
            Private columnGlobal_Agent As DataColumn
            
            ''' <summary>
            ''' Named like _columnCustody_A_C because "Buyer / Seller" contains spaces and a slash;
            ''' InitClass stores the same mapping in the column's extended properties.
            ''' </summary>
            Private _columnBuyer___Seller As DataColumn
            
            Private columnClearing_Broker As DataColumn
            
            Private columnPSET As DataColumn
            
            Private columnSTAMPDUTY As DataColumn
            
            Private columnBROKERAGE As DataColumn
            
            Private columnGST_BROKERAGE As DataColumn
            
            Private columnCLEARING_FEE As DataColumn
            
            Private columnGST_CLEARING_FEES As DataColumn
            
            Private columnINTEREST_AMT_ACCRUED As DataColumn
            
            ''' <summary>
            ''' These four events fire only from the OnRow* overrides below, after the base
            ''' notification has run, and each handler gets the typed row together with the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanging As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanged As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleting As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleted As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element in the table's
                ' XML rather than as an attribute.
                Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me._columnCustody_A_C = New DataColumn("Custody A/C", GetType(String), Nothing, System.Data.MappingType.Element)
                ' The two extended properties store the field name and the user-facing column name
                ' for columns whose names are not valid identifiers.
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
                MyBase.Columns.Add(Me._columnCustody_A_C)
                Me.columnRefNo = New DataColumn("RefNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefNo)
                Me.columnISIN = New DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                ' Share counts and amounts are Decimal, while the two date columns that follow are
                ' plain String, so they sort and compare as text and not as dates.
                Me.columnNo_of_Shares = New DataColumn("No of Shares", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNo_of_Shares)
                Me.columnTrade_Date = New DataColumn("Trade Date", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Date)
                Me.columnSett_Date = New DataColumn("Sett Date", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSett_Date)
                ' PRICE is a Double, unlike the Decimal quantity and amount columns, so it holds a
                ' binary floating-point value.
                Me.columnPRICE = New DataColumn("PRICE", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRICE)
                Me.columnNet_Sett_Amount = New DataColumn("Net Sett Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNet_Sett_Amount)
                Me.columnNon_Billable = New DataColumn("Non Billable", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNon_Billable)
                Me.columnGlobal_Agent = New DataColumn("Global Agent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGlobal_Agent)
                Me._columnBuyer___Seller = New DataColumn("Buyer / Seller", GetType(String), Nothing, System.Data.MappingType.Element)
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBuyer___Seller")
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_UserColumnName", "Buyer / Seller")
                MyBase.Columns.Add(Me._columnBuyer___Seller)
                Me.columnClearing_Broker = New DataColumn("Clearing Broker", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearing_Broker)
                Me.columnPSET = New DataColumn("PSET", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPSET)
                Me.columnSTAMPDUTY = New DataColumn("STAMPDUTY", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTAMPDUTY)
                Me.columnBROKERAGE = New DataColumn("BROKERAGE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBROKERAGE)
                ' GST BROKERAGE, GST CLEARING FEES and INTEREST_AMT_ACCRUED are typed Integer, so
                ' each holds whole numbers only.
                Me.columnGST_BROKERAGE = New DataColumn("GST BROKERAGE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_BROKERAGE)
                Me.columnCLEARING_FEE = New DataColumn("CLEARING FEE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLEARING_FEE)
                Me.columnGST_CLEARING_FEES = New DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
                Me.columnINTEREST_AMT_ACCRUED = New DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
                ' A ReadOnly column throws ReadOnlyException on assignment once its row belongs to
                ' the table; values can still be supplied while a detached row is filled.
                ' MaxLength applies to the String columns only: with MaxLength 1 on Type,
                ' assigning "AB" throws, while "A" is accepted.
                Me.columnType.ReadOnly = true
                Me.columnType.MaxLength = 1
                Me._columnCustody_A_C.ReadOnly = true
                Me._columnCustody_A_C.MaxLength = 21
                Me.columnRefNo.ReadOnly = true
                Me.columnRefNo.MaxLength = 19
                ' Exactly four columns stay writable here (ISIN, STAMPDUTY, BROKERAGE,
                ' CLEARING_FEE), and each of them rejects DBNull, so adding a row that leaves any
                ' of them null throws NoNullAllowedException.
                Me.columnISIN.AllowDBNull = false
                Me.columnISIN.MaxLength = 50
                Me.columnNo_of_Shares.ReadOnly = true
                Me.columnTrade_Date.ReadOnly = true
                Me.columnTrade_Date.MaxLength = 30
                Me.columnSett_Date.ReadOnly = true
                Me.columnSett_Date.MaxLength = 30
                Me.columnPRICE.ReadOnly = true
                Me.columnNet_Sett_Amount.ReadOnly = true
                Me.columnNon_Billable.ReadOnly = true
                Me.columnNon_Billable.MaxLength = 1
                Me.columnGlobal_Agent.ReadOnly = true
                Me.columnGlobal_Agent.MaxLength = 8
                Me._columnBuyer___Seller.ReadOnly = true
                Me._columnBuyer___Seller.MaxLength = 1
                Me.columnClearing_Broker.ReadOnly = true
                Me.columnClearing_Broker.MaxLength = 1
                Me.columnPSET.ReadOnly = true
                Me.columnPSET.MaxLength = 8
                ' Like ISIN, the three fee columns in this group must hold a value before the row
                ' can be added.
                Me.columnSTAMPDUTY.AllowDBNull = false
                Me.columnBROKERAGE.AllowDBNull = false
                Me.columnGST_BROKERAGE.ReadOnly = true
                Me.columnCLEARING_FEE.AllowDBNull = false
                Me.columnGST_CLEARING_FEES.ReadOnly = true
                Me.columnINTEREST_AMT_ACCRUED.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
                Return CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RENNOTIA_DailyTransactionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires the row is in the Deleted state, so handlers can read
                ' its values only through DataRowVersion.Original; reading the current version
                ' throws DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' During Deleting the row still has its current values, so handlers that need the
                ' data should read it here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is built only to read its Namespace and its serializable schema;
                ' no rows are involved.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets the schema elements
                ' appear zero or more times without limit.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' With MinOccurs 1 and MaxOccurs left at its default of 1, exactly one diffgram
                ' element is required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before the dataset schema is added to xs, it is compared byte for byte against
                ' every schema already registered under the same target namespace, so an identical
                ' one is not added twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once, into s1. Each candidate is then
                        ' written into s2, which is reused.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write stops bytes from an earlier, longer
                            ' candidate from remaining at its end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first so that the byte loop runs only on
                            ' candidates that could match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance by one byte on every test and the loop
                                ' stops at the first difference. For two 100-byte schemas that
                                ' differ at index 40, the loop reads that byte, leaves s1 at
                                ' position 41 and moves on to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end without a difference, the
                                ' schema is already registered, so the type is returned and xs is
                                ' left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs has the dataset's target namespace, or when none of
                ' those schemas matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
            Inherits TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
            
            ''' <summary>
            ''' The six column fields are set during initialization and rebound by name in InitVars
            ''' after Clone or deserialization.
            ''' </summary>
            Private columnSecurity As DataColumn
            
            Private columnSide As DataColumn
            
            Private columnQuantity As DataColumn
            
            Private columnAccount As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnBroker As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the table finishes initialization
                ' once after all its columns are in place.
                MyBase.New
                Me.TableName = "sp_BBG_ZALRORENTranBndEqtCis"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SideColumn() As DataColumn
                Get
                    Return Me.columnSide
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccountColumn() As DataColumn
                Get
                    Return Me.columnAccount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BrokerColumn() As DataColumn
                Get
                    Return Me.columnBroker
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps the property out of designer property
            ''' grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
                Get
                    Return CType(Me.Rows(index),sp_BBG_ZALRORENTranBndEqtCisRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
                Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
                Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
                rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
                Return rowsp_BBG_ZALRORENTranBndEqtCisRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranBndEqtCisDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_BBG_ZALRORENTranBndEqtCisDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
