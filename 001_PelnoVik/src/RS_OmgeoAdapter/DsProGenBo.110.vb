' Defines two strongly typed tables inside the DsProGenBo DataSet, one for daily transaction rows
' and one for security, side, quantity, account, price and broker rows. For the daily transaction
' table, InitClass builds the column set and its rules, the row-factory overrides make every
' stored row the typed row class, and the row-event overrides pass the base DataTable events on as
' typed events. GetTypedTableSchema gives the XML serializer a schema for that table and adds the
' DataSet schema to the caller's schema set only when an identical one is not already there. For
' the second table, the constructors, Clone and InitVars must leave each private column field
' pointing at a column in the current Columns collection, because the typed column properties only
' return those fields.
Option Strict Off
Option Explicit On

Imports PelnoVik.RS_OmgeoAdapter
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            ''' <summary>
            ''' Builds the daily transaction columns in a fixed order, so each column's position in
            ''' Columns follows this sequence (Type is 0, Custody A/C is 1, RefNo is 2, and so on).
            ''' Row.ItemArray and other positional access depend on that order. Moving a column here
            ''' changes what each position holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnType = New System.Data.DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                ' A column name with a slash or spaces cannot be an identifier, so two extended
                ' properties record the field name used in code next to the column name as it is
                ' written.
                Me._columnCustody_A_C = New System.Data.DataColumn("Custody A/C", GetType(String), Nothing, System.Data.MappingType.Element)
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
                MyBase.Columns.Add(Me._columnCustody_A_C)
                Me.columnRefNo = New System.Data.DataColumn("RefNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefNo)
                Me.columnISIN = New System.Data.DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                ' Types differ across numeric columns. Share counts, settlement amount, stamp
                ' duty, brokerage and clearing fee are Decimal, PRICE is Double, and the GST and
                ' interest columns are Integer. Code that reads these values must cast to the
                ' matching type.
                Me.columnNo_of_Shares = New System.Data.DataColumn("No of Shares", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNo_of_Shares)
                ' Trade and settlement dates are held as strings of at most 30 characters, not as
                ' DateTime, so any sorting or filtering on them compares text.
                Me.columnTrade_Date = New System.Data.DataColumn("Trade Date", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Date)
                Me.columnSett_Date = New System.Data.DataColumn("Sett Date", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSett_Date)
                Me.columnPRICE = New System.Data.DataColumn("PRICE", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRICE)
                Me.columnNet_Sett_Amount = New System.Data.DataColumn("Net Sett Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNet_Sett_Amount)
                Me.columnNon_Billable = New System.Data.DataColumn("Non Billable", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNon_Billable)
                Me.columnGlobal_Agent = New System.Data.DataColumn("Global Agent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGlobal_Agent)
                ' As with Custody A/C, the extended properties link the escaped field name to the
                ' original "Buyer / Seller" column name.
                Me._columnBuyer___Seller = New System.Data.DataColumn("Buyer / Seller", GetType(String), Nothing, System.Data.MappingType.Element)
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBuyer___Seller")
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_UserColumnName", "Buyer / Seller")
                MyBase.Columns.Add(Me._columnBuyer___Seller)
                Me.columnClearing_Broker = New System.Data.DataColumn("Clearing Broker", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearing_Broker)
                Me.columnPSET = New System.Data.DataColumn("PSET", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPSET)
                Me.columnSTAMPDUTY = New System.Data.DataColumn("STAMPDUTY", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTAMPDUTY)
                Me.columnBROKERAGE = New System.Data.DataColumn("BROKERAGE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBROKERAGE)
                Me.columnGST_BROKERAGE = New System.Data.DataColumn("GST BROKERAGE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_BROKERAGE)
                Me.columnCLEARING_FEE = New System.Data.DataColumn("CLEARING FEE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLEARING_FEE)
                Me.columnGST_CLEARING_FEES = New System.Data.DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
                Me.columnINTEREST_AMT_ACCRUED = New System.Data.DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
                ' Once a row belongs to the table, assigning to a ReadOnly column throws
                ' ReadOnlyException, so these values have to be present when the row is first
                ' filled or loaded. MaxLength rejects longer strings when they are assigned, so a
                ' two-character value such as "AB" cannot go into Type, whose limit is 1.
                Me.columnType.ReadOnly = true
                Me.columnType.MaxLength = 1
                Me._columnCustody_A_C.ReadOnly = true
                Me._columnCustody_A_C.MaxLength = 21
                Me.columnRefNo.ReadOnly = true
                Me.columnRefNo.MaxLength = 19
                ' ISIN stays writable but may not be null, so adding or changing a row with DBNull
                ' in ISIN throws NoNullAllowedException.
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
                ' Stamp duty, brokerage and clearing fee, together with ISIN, are the only four of
                ' the twenty columns left writable, and all four require a value.
                Me.columnSTAMPDUTY.AllowDBNull = false
                Me.columnBROKERAGE.AllowDBNull = false
                Me.columnGST_BROKERAGE.ReadOnly = true
                Me.columnCLEARING_FEE.AllowDBNull = false
                Me.columnGST_CLEARING_FEES.ReadOnly = true
                Me.columnINTEREST_AMT_ACCRUED.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row of the typed class by way of NewRow, which calls
            ''' NewRowFromBuilder below. The row joins the table only when it is passed to Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
                Return CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it creates a row, so every row in this table is a
            ''' sp_RENNOTIA_DailyTransactionRow. That is what makes the direct casts in the event
            ''' overrides safe to perform.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_RENNOTIA_DailyTransactionRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it creates row arrays for the table, so those
            ''' arrays hold the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers hear of the change
            ''' before typed subscribers do. The null check skips building the typed event arguments
            ''' when nobody is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. Typed handlers receive the same row and
            ''' DataRowAction that the base event carries.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a deletion the row's state is Deleted, and reading its current values throws
            ''' DeletedRowInaccessibleException, so handlers must use the Original version to see
            ''' its data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the deleted row is still readable, which makes this the last point at
            ''' which handlers can inspect its current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ''' delete is left for a later change-tracking update. Use the row's Delete method when
            ''' such tracking is needed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for the table. The type is a sequence of any XML Schema
            ''' content followed by one DiffGram element, plus fixed attributes naming the DataSet
            ''' namespace and this table type. The serialized table therefore reads as the DataSet
            ''' schema followed by its data in DiffGram form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A new DsProGenBo is built only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of schema elements,
                ' including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The DiffGram element is required once; MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the DataSet's target namespace, each one
                ' is compared byte for byte with this DataSet's schema. If an identical copy is
                ' found, the method returns without adding a second one to the set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops leftover bytes from a longer
                            ' earlier schema from spoiling the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot match, so for example a 1200-byte
                            ' and a 1180-byte schema are passed over without reading either one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree. The position
                                ' check that follows decides whether s1 was read all the way to
                                ' its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the namespace was absent from the set or no stored
                ' schema matched, and the same complex type is returned in both cases.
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
            Inherits System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
            
            ''' <summary>
            ''' Each of these fields stays Nothing until the table's columns are built or InitVars
            ''' rebinds it, and the matching Column property returns it unchanged.
            ''' </summary>
            Private columnSecurity As System.Data.DataColumn
            
            Private columnSide As System.Data.DataColumn
            
            Private columnQuantity As System.Data.DataColumn
            
            Private columnAccount As System.Data.DataColumn
            
            Private columnPrice As System.Data.DataColumn
            
            Private columnBroker As System.Data.DataColumn
            
            ''' <summary>
            ''' The column build sits between BeginInit and EndInit so that the table's
            ''' initialization finishes only after its columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_BBG_ZALRORENTranBndEqtCis"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and capacity from a plain table but not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ''' DataSet's values, so matching settings are still inherited. The source table must
            ''' belong to a DataSet, because table.DataSet is read directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, not by object identity.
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
            ''' The base constructor restores the serialized columns, and InitVars then binds the
            ''' fields to them. Without it, every Column property would return Nothing after
            ''' deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SideColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSide
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As System.Data.DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBroker
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps the property out of designer property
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
            ''' Casts the row at the zero-based position. An index outside 0 to Count-1 throws from
            ''' the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
                Get
                    Return CType(Me.Rows(index),sp_BBG_ZALRORENTranBndEqtCisRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table;
            ''' otherwise Rows.Add throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in ItemArray, so their order must match the column
            ''' order: Security, Side, Quantity, Account, Price, Broker. For example,
            ''' ("S","B",100D,"A",10.5,"K") puts 100 in Quantity and 10.5 in Price. Several of these
            ''' parameters are strings, so reordering the columns would silently shift text into the
            ''' wrong fields rather than fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
                Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
                Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
                rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
                Return rowsp_BBG_ZALRORENTranBndEqtCisRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without any rows. InitVars then points the fields
            ''' at the clone's own columns, so its Column properties do not refer back to this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranBndEqtCisDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base cloning and copying call this, so their results are this typed table instead of
            ''' a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_BBG_ZALRORENTranBndEqtCisDataTable
            End Function
            
            ''' <summary>
            ''' Looks each column up by its exact name. A name missing from Columns yields Nothing,
            ''' and the matching property then returns Nothing as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
