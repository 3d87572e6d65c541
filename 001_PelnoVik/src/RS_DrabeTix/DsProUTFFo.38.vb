' Defines part of a typed DataSet that holds income-distribution events and an archive of
' regular-payment order history, each as a table nested in DsProUTFFo. For the distribution-event
' table, InitClass builds every column and its rules. Typed rows are created through NewRow, which
' reaches NewRowFromBuilder. Each row change first runs the DataTable base handling and then
' raises a typed event carrying the typed row. GetTypedTableSchema describes the table for XML
' serialization and adds the DataSet schema to a shared XmlSchemaSet unless an identical copy is
' already there. The archive table keeps one field per column, exposes each through a read-only
' property, and has constructors for a fresh table, a copy of another table's settings, and
' deserialization.
Imports System.Xml.Schema

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFIncomeDistEventDataTable
            Inherits TypedTableBase(Of aaUTFIncomeDistEventRow)
            
            ''' <summary>
            ''' Creates the 42 columns in the order that sets their ordinals, so ItemArray positions
            ''' and XML element order follow these lines. The unique constraint and per-column rules
            ''' are applied afterwards, once every column exists. Moving or inserting a column
            ''' shifts every later ordinal, which breaks any code that reads this table by index.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so each value is written as a child
                ' element of the row in XML rather than as an attribute.
                Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnDistType = New DataColumn("DistType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistType)
                ' DistNo is the only Integer column; counts such as LastExecRecCount and
                ' TotalRecords further down are Decimal instead.
                Me.columnDistNo = New DataColumn("DistNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistNo)
                Me.columnCashEPF = New DataColumn("CashEPF", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashEPF)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' All seven event dates, plus the two audit dates further down, are typed Date
                ' and, per the rules below, none of them may be DBNull.
                Me.columnEntitlementDate = New DataColumn("EntitlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntitlementDate)
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnReInvAccDate = New DataColumn("ReInvAccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvAccDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReInvestDate = New DataColumn("ReInvestDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvestDate)
                ' Per-unit figures, rates and prices are Double while amounts and unit totals are
                ' Decimal. Arithmetic that mixes them, such as DistributionPerUnit times
                ' TotalUnits, needs an explicit conversion and accepts Double rounding.
                Me.columnGrossDistPerUnit = New DataColumn("GrossDistPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossDistPerUnit)
                Me.columnDistributionPerUnit = New DataColumn("DistributionPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPerUnit)
                Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnReinvestAmt = New DataColumn("ReinvestAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestAmt)
                Me.columnDividendEqualization = New DataColumn("DividendEqualization", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTotalDistribution = New DataColumn("TotalDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New DataColumn("LocalTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New DataColumn("ForeignTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New DataColumn("NonAllowableExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New DataColumn("NonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnNetDistAmount = New DataColumn("NetDistAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnNewUnitPrice = New DataColumn("NewUnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnitPrice)
                Me.columnNAVBeforeDistribution = New DataColumn("NAVBeforeDistribution", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBeforeDistribution)
                Me.columnWTHTaxRate = New DataColumn("WTHTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxRate)
                Me.columnWTHTaxAmt = New DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnReinvestUnit = New DataColumn("ReinvestUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestUnit)
                Me.columnWTHTaxUnit = New DataColumn("WTHTaxUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxUnit)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnStatusDesc = New DataColumn("StatusDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusDesc)
                Me.columnLastExecRecCount = New DataColumn("LastExecRecCount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastExecRecCount)
                Me.columnTotalRecords = New DataColumn("TotalRecords", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalRecords)
                Me.columnStockCoID = New DataColumn("StockCoID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCoID)
                Me.columnLastKeyInBy = New DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New DataColumn("LastApprovedBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New DataColumn("LastApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                Me.columnTranCreateMethod = New DataColumn("TranCreateMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCreateMethod)
                ' The final True argument makes this constraint the table's primary key, so rows
                ' can be found by qEventID and a second row with the same qEventID fails when it
                ' is added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventID}, true))
                ' From here on, every column is set to reject DBNull. A row from
                ' NewaaUTFIncomeDistEventRow therefore has to have all 42 values assigned before
                ' Rows.Add, or the add throws a NoNullAllowedException.
                Me.columnqEventID.AllowDBNull = false
                ' This repeats the uniqueness already enforced by the primary-key constraint
                ' above.
                Me.columnqEventID.Unique = true
                ' MaxLength limits only the String columns. Assigning a longer value is rejected,
                ' so a 21-character qEventID fails.
                Me.columnqEventID.MaxLength = 20
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnDistType.AllowDBNull = false
                Me.columnDistType.MaxLength = 50
                Me.columnDistNo.AllowDBNull = false
                Me.columnCashEPF.AllowDBNull = false
                ' CashEPF, qCompanyID, Status and StockCoID all share a 5-character limit, so
                ' "ABCDE" is accepted and "ABCDEF" is rejected.
                Me.columnCashEPF.MaxLength = 5
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnEntitlementDate.AllowDBNull = false
                Me.columnExDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnReInvAccDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnReInvestDate.AllowDBNull = false
                Me.columnGrossDistPerUnit.AllowDBNull = false
                Me.columnDistributionPerUnit.AllowDBNull = false
                Me.columnTotalUnits.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnReinvestAmt.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnNewUnitPrice.AllowDBNull = false
                Me.columnNAVBeforeDistribution.AllowDBNull = false
                Me.columnWTHTaxRate.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnReinvestUnit.AllowDBNull = false
                Me.columnWTHTaxUnit.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 5
                Me.columnStatusDesc.AllowDBNull = false
                Me.columnStatusDesc.MaxLength = 100
                Me.columnLastExecRecCount.AllowDBNull = false
                Me.columnTotalRecords.AllowDBNull = false
                Me.columnStockCoID.AllowDBNull = false
                Me.columnStockCoID.MaxLength = 5
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
                Me.columnTranCreateMethod.AllowDBNull = false
                ' TranCreateMethod holds a single character, so "A" is accepted and "AB" is
                ' rejected.
                Me.columnTranCreateMethod.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It only joins the table when it is
            ''' passed to Rows.Add, and that is where the non-null and uniqueness rules are checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFIncomeDistEventRow() As aaUTFIncomeDistEventRow
                ' The cast succeeds because NewRow builds every row through NewRowFromBuilder
                ' below.
                Return CType(Me.NewRow,aaUTFIncomeDistEventRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for each new row, including rows created while loading or
            ''' merging data, so every row in this table is an aaUTFIncomeDistEventRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaUTFIncomeDistEventRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the same row class that NewRowFromBuilder creates; the two must be changed
            ''' together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaUTFIncomeDistEventRow)
            End Function
            
            ''' <summary>
            ''' After a row change is committed, runs the base handling first, so plain RowChanged
            ''' handlers run before the typed handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In VB an event's backing field carries the Event suffix. It is Nothing when no
                ' handler is attached, and in that case no typed event arguments are allocated.
                If (Not (Me.aaUTFIncomeDistEventRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFIncomeDistEventRowChanged(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so a typed handler that throws here stops the
            ''' change, just as a base RowChanging handler would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFIncomeDistEventRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFIncomeDistEventRowChanging(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so handlers can still read
            ''' its Original version but reading its current values throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFIncomeDistEventRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFIncomeDistEventRowDeleted(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete completes, so handlers can still read the row's current
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFIncomeDistEventRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFIncomeDistEventRowDeleting(Me, New aaUTFIncomeDistEventRowChangeEvent(CType(e.Row,aaUTFIncomeDistEventRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table
            ''' without a pending deletion, so an adapter update will not delete it from any
            ''' database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFIncomeDistEventRow(ByVal row As aaUTFIncomeDistEventRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The
            ''' content is any number of XML Schema elements, for an inline schema, followed by at
            ''' least one diffgram element, with both processed laxly. Two fixed attributes let a
            ''' reader tell which DataSet namespace and which table class the content belongs to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its full
                ' schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue is how XmlSchemaAny expresses an unbounded
                ' count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default, so the diffgram element must occur at least
                ' once by this setting.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFIncomeDistEventDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is shared by every table in the DataSet, so it is added to xs
                ' only once per target namespace and content.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When no schema with this target namespace is in the set, the comparison is
                ' skipped and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Serializes the DataSet schema once, so its bytes can be compared with
                        ' each schema already registered under the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncates s2 before each candidate is written, so bytes from an
                            ' earlier candidate cannot extend the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading. For
                            ' example, 1200 bytes against 1180 bytes goes straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so both are
                                ' rewound before the byte comparison starts.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the end of
                                ' s1 or at the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The matching schema
                                ' is already in xs, so the type is returned without adding a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the fall-through path, so both buffers
                        ' are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched, including when the namespace was
                ' absent from the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFRSPOrderHstArchDataTable
            Inherits TypedTableBase(Of aaUTFRSPOrderHstArchRow)
            
            ''' <summary>
            ''' Each field holds one column of the archive table, and the matching Column property
            ''' returns it unchanged; a field stays Nothing until it is assigned.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnCapTrnID As DataColumn
            
            Private columnUTFTrnID As DataColumn
            
            Private columnqFundPortfolioCode As DataColumn
            
            Private columnqUTFStockCode As DataColumn
            
            Private columnRSPID As DataColumn
            
            Private columnIMNo As DataColumn
            
            Private columnRegPayAmt As DataColumn
            
            Private columnPayCurr As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnSwiftCode As DataColumn
            
            Private columnRSPDate As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Creates an empty archive table. TableName is set before the columns are built, and
            ''' BeginInit and EndInit bracket that build so the setup is treated as one
            ''' initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaUTFRSPOrderHstArch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies another table's settings without copying its columns or rows. The source
            ''' table must belong to a DataSet, because its DataSet's settings are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Only a setting that differs from the owning DataSet is copied. Setting
                ' CaseSensitive, Locale or Namespace explicitly stops the table from inheriting
                ' later changes from its DataSet, so matching values are left unset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names. For example, "en-US" on the table and
                ' "fr-FR" on the DataSet differ, so "en-US" is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level value to inherit from, so they
                ' are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base restores the table's schema and data from info
            ''' before InitVars runs, so InitVars sees the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property gives callers the DataColumn object itself, for use in
            ''' expressions, sorting or lookups, instead of a column name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapTrnIDColumn() As DataColumn
                Get
                    Return Me.columnCapTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundPortfolioCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundPortfolioCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqUTFStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPIDColumn() As DataColumn
                Get
                    Return Me.columnRSPID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IMNoColumn() As DataColumn
                Get
                    Return Me.columnIMNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegPayAmtColumn() As DataColumn
                Get
                    Return Me.columnRegPayAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrColumn() As DataColumn
                Get
                    Return Me.columnPayCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwiftCodeColumn() As DataColumn
                Get
                    Return Me.columnSwiftCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPDateColumn() As DataColumn
                Get
                    Return Me.columnRSPDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(False) hides the property from designer property grids.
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
            ''' An index outside 0 to Count - 1 throws from Rows. The cast assumes each row in the
            ''' collection is an aaUTFRSPOrderHstArchRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFRSPOrderHstArchRow
                Get
                    Return CType(Me.Rows(index),aaUTFRSPOrderHstArchRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declaring this event gives it a hidden backing field named
            ''' aaUTFRSPOrderHstArchRowChangingEvent, which a change hook can test for Nothing
            ''' before raising it, as the first table's hooks do.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPOrderHstArchRowChanging As aaUTFRSPOrderHstArchRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
