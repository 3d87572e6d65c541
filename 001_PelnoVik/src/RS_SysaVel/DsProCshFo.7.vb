' Defines two strongly typed tables inside a partial DataSet. The first holds six-column cash
' projection summary rows: fund name, fund code, currency, date, total and category. The second
' exposes a wide report table column by column. Every row is created through NewRow, which calls
' back into NewRowFromBuilder, so each row in a table is always its typed row class and casts on
' it succeed. The column fields are filled one of two ways: InitClass creates fresh columns, and
' InitVars re-binds to columns that already exist after a clone or deserialization.
' GetTypedTableSchema gives the XML serializer a schema type and adds the dataset schema to the
' caller's schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummarywithGLBankBalanceRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handler has run, carrying the typed row and
            ''' the DataRowAction that caused the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowChanged As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row's state is Deleted, so handlers must not read
            ''' current values from it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal FundName As String, ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal TotalSum As Decimal, ByVal Category As String) As sp_GenCashProjectionSummarywithGLBankBalanceRow
                ' NewRow goes through NewRowFromBuilder, so this cast cannot fail.
                Dim rowsp_GenCashProjectionSummarywithGLBankBalanceRow As sp_GenCashProjectionSummarywithGLBankBalanceRow = CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
                ' The value order must match the column order set in InitClass: FundName,
                ' qFundCode, StockCurrency, SetDate, TotalSum, Category. Reordering columns there
                ' without changing this array would put values in the wrong columns or fail type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, StockCurrency, SetDate, TotalSum, Category}
                rowsp_GenCashProjectionSummarywithGLBankBalanceRow.ItemArray = columnValuesArray
                ' Constraints are checked when the row enters the table, so a null FundName or a
                ' string longer than its MaxLength is rejected here or at the ItemArray
                ' assignment.
                Me.Rows.Add(rowsp_GenCashProjectionSummarywithGLBankBalanceRow)
                Return rowsp_GenCashProjectionSummarywithGLBankBalanceRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the column
                ' definitions. The new table's cached column fields are still unset, so InitVars
                ' must re-bind them by name; without it, the typed accessors on the clone would
                ' return Nothing.
                Dim cln As sp_GenCashProjectionSummarywithGLBankBalanceDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class whenever it needs a blank table of the same kind, such as
                ' in Clone or Copy, so that copies stay typed.
                Return New sp_GenCashProjectionSummarywithGLBankBalanceDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name and does not create it. A name that is not in the
                ' collection leaves the field as Nothing rather than raising an error, so renaming
                ' a column in InitClass requires the same change here.
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
                Me.columnCategory = MyBase.Columns("Category")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the columns in a fixed order, and that order is the positional order
                ' used by the ItemArray in the Add overload. MappingType.Element makes each column
                ' serialize as a child XML element of the row.
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSetDate = New Global.System.Data.DataColumn("SetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New Global.System.Data.DataColumn("TotalSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                ' FundName is the only column here that refuses DBNull. The other columns accept
                ' missing values.
                Me.columnFundName.AllowDBNull = false
                ' MaxLength rejects longer strings on assignment. For example, StockCurrency
                ' allows 3 characters, so a 3-letter code fits and a 4-letter value is refused;
                ' qFundCode allows 15 characters and FundName allows 350.
                Me.columnFundName.MaxLength = 350
                Me.columnqFundCode.MaxLength = 15
                Me.columnStockCurrency.MaxLength = 3
                ' Category is read-only, so its value must come in with the row or from loaded
                ' data. Assigning to it on a row already in the table raises an error.
                Me.columnCategory.ReadOnly = true
                Me.columnCategory.MaxLength = 40
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummarywithGLBankBalanceRow() As sp_GenCashProjectionSummarywithGLBankBalanceRow
                ' Returns a detached row that is not yet part of Rows. The caller must pass it to
                ' Addsp_GenCashProjectionSummarywithGLBankBalanceRow, or it is never stored.
                Return CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The DataTable calls this for every row it builds, whether from NewRow, Load or
                ' merge, which guarantees the typed row class.
                Return New sp_GenCashProjectionSummarywithGLBankBalanceRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table produces, so its internal row
                ' handling matches NewRowFromBuilder.
                Return GetType(sp_GenCashProjectionSummarywithGLBankBalanceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the untyped RowChanged handlers fire before the
                ' typed event. The cast of e.Row is sound because every row comes from
                ' NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanged(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised while the change is still pending. An exception thrown by a handler here
                ' propagates out of the edit that triggered it.
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanging(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Same ordering as OnRowChanged: the base notification first, then the typed
                ' event.
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Same ordering as the other overrides: the base notification first, then the
                ' typed event.
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
                ' Rows.Remove takes the row out of the collection at once instead of only marking
                ' it Deleted. No deleted-row record is left for a later change set or update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Supplies the XML schema type for this table. The sequence allows any number of
                ' XSD schema elements followed by exactly one DiffGram element. Two fixed
                ' attributes identify the dataset namespace and this table's type name, so a
                ' reader can rebuild the right typed table.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how the schema object model
                ' expresses zero-to-unbounded occurrences.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one DiffGram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so a document carrying a different dataset
                ' namespace does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionSummarywithGLBankBalanceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a second schema with the same target namespace to the set can conflict.
                ' When the namespace is already present, each stored schema is therefore compared
                ' with this dataset's schema by serialized bytes, and the method returns early on
                ' an exact match.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this dataset's schema written once. s2 is reused for each candidate
                    ' schema.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so that bytes from a previous,
                            ' longer candidate cannot remain at the end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte walk entirely. For example, if s1
                            ' is 1200 bytes and a candidate is 1180 bytes, that candidate is not
                            ' compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time and stops at the first
                                ' differing byte or at the end of s1. The loop body is empty
                                ' because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already in the set, so only the type is returned.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on both the early return and a normal exit, so
                        ' both streams are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent, and also when it is present but no stored
                ' schema matches byte for byte. In both cases the dataset schema is added before
                ' the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class rptCshPlacementSlipToTrusteeDataTable
            Inherits Global.System.Data.TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
            
            ''' <summary>
            ''' Each private column field caches the DataColumn for one report column, so the typed
            ''' properties can return it without a name lookup. The fields stay Nothing until
            ''' InitClass or InitVars assigns them.
            ''' </summary>
            Private columnqCshTrnID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnMaturityPrinciple As Global.System.Data.DataColumn
            
            Private columnFaceValue As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnLiquidityProceed As Global.System.Data.DataColumn
            
            Private columnProceed As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqCshType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnSourceBankAccNo As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustodianFee As Global.System.Data.DataColumn
            
            Private columnUploaded As Global.System.Data.DataColumn
            
            Private columnErrDesc As Global.System.Data.DataColumn
            
            Private columnqOrderBreachID As Global.System.Data.DataColumn
            
            Private columnRolloverFlag As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnFIDealer As Global.System.Data.DataColumn
            
            Private columnInterestRM As Global.System.Data.DataColumn
            
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnPrintPageFlag As Global.System.Data.DataColumn
            
            Private columnCPAccNo As Global.System.Data.DataColumn
            
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnCPContactPerson As Global.System.Data.DataColumn
            
            Private columnCPAddress As Global.System.Data.DataColumn
            
            Private columnCPPostCode As Global.System.Data.DataColumn
            
            Private columnCPStateName As Global.System.Data.DataColumn
            
            Private columnCPCityName As Global.System.Data.DataColumn
            
            Private columnTrusteeCode As Global.System.Data.DataColumn
            
            Private columnTrusteeName As Global.System.Data.DataColumn
            
            Private columnTrusteeContactCP As Global.System.Data.DataColumn
            
            Private columnTrusteeAddress As Global.System.Data.DataColumn
            
            Private columnTrusteePostCode As Global.System.Data.DataColumn
            
            Private columnTrusteeCityName As Global.System.Data.DataColumn
            
            Private columnTrusteeStateName As Global.System.Data.DataColumn
            
            Private columnSourceBankCode As Global.System.Data.DataColumn
            
            Private columnCshTypeDesc As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnAdjustment As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass so that the columns are created on an already
                ' named table.
                Me.TableName = "rptCshPlacementSlipToTrustee"
                ' BeginInit and EndInit bracket column setup, so initialization-time work such as
                ' expression and constraint checks is deferred until all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an untyped table, not its columns or rows.
                ' The source table must belong to a DataSet, because table.DataSet is read without
                ' a null check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its dataset. A table that simply followed its dataset's settings is
                ' left to follow its new parent in the same way.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars then only re-binds the cached fields; calling InitClass here would try
                ' to add the same columns a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each Column property returns the cached DataColumn, for use in DataView
                    ' sorting, Select filters or column-based row indexing. It returns Nothing if
                    ' read before initialization has assigned the field.
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityPrincipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityPrinciple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiquidityProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLiquidityProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other Column properties, this returns the field as stored and does
                    ' no name lookup. Renaming the underlying column in the table's setup must be
                    ' matched in InitVars so that this field stays bound.
                    Return Me.columnqCPCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
