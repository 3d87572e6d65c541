' Defines two strongly typed DataTables nested in the DsProDevBo DataSet: sp_GetKODataDataTable,
' whose eighteen columns carry fund, transaction, stock, date and amount values, and
' spGenDerEventDataTable, whose many columns carry event, period, date, price and status values.
' Each table keeps one private DataColumn field per column. For sp_GetKODataDataTable, InitClass
' creates the columns and their null, length and read-only rules on a fresh table. InitVars
' instead rebinds the fields by name to columns that already exist. Base row change and delete
' notifications are passed on as typed events carrying the typed row. GetTypedTableSchema supplies
' the XML schema type for serialization and places the DataSet's own schema in the caller's schema
' set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProDevBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetKODataDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetKODataRow)
            
            ''' <summary>
            ''' Column for qFundCode: a String that may never be DBNull and holds at most 15
            ''' characters, all set in InitClass. The fields below follow the same
            ''' create-then-constrain pattern, with the limits noted for each.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            ''' <summary>
            ''' qTrnCode: String, never DBNull, MaxLength 2, so a three-character value is rejected
            ''' when it is assigned.
            ''' </summary>
            Private columnqTrnCode As System.Data.DataColumn
            
            ''' <summary>
            ''' qStockCode: String, never DBNull, at most 50 characters.
            ''' </summary>
            Private columnqStockCode As System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate: Date and never DBNull, so a row whose TradeDate was never set fails the
            ''' null check when it is added to the table.
            ''' </summary>
            Private columnTradeDate As System.Data.DataColumn
            
            ''' <summary>
            ''' PayDate: Date, never DBNull, same rule as TradeDate.
            ''' </summary>
            Private columnPayDate As System.Data.DataColumn
            
            ''' <summary>
            ''' PurcDate: Date, ReadOnly and nullable; changing its value on a row that already
            ''' belongs to the table raises ReadOnlyException.
            ''' </summary>
            Private columnPurcDate As System.Data.DataColumn
            
            ''' <summary>
            ''' AccInt: Decimal and ReadOnly like PurcDate; DBNull is allowed because AllowDBNull is
            ''' left at its default of True.
            ''' </summary>
            Private columnAccInt As System.Data.DataColumn
            
            ''' <summary>
            ''' Proceed: Decimal, never DBNull but writable, unlike AccInt and Cost.
            ''' </summary>
            Private columnProceed As System.Data.DataColumn
            
            ''' <summary>
            ''' SettCurrency: String, never DBNull, MaxLength 3, so a three-character code fits and
            ''' a four-character one is rejected.
            ''' </summary>
            Private columnSettCurrency As System.Data.DataColumn
            
            ''' <summary>
            ''' AgentCode: String, never DBNull, at most 50 characters.
            ''' </summary>
            Private columnAgentCode As System.Data.DataColumn
            
            ''' <summary>
            ''' FundName: String, never DBNull, at most 350 characters, the widest text limit here
            ''' together with FundAddress.
            ''' </summary>
            Private columnFundName As System.Data.DataColumn
            
            ''' <summary>
            ''' Cost: Decimal, ReadOnly and nullable, same rules as AccInt.
            ''' </summary>
            Private columnCost As System.Data.DataColumn
            
            ''' <summary>
            ''' FundAddress: String of at most 350 characters; it may be DBNull, unlike FundName.
            ''' </summary>
            Private columnFundAddress As System.Data.DataColumn
            
            ''' <summary>
            ''' qEventTrxID: String, never DBNull, MaxLength 19.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            ''' <summary>
            ''' ISINCode: nullable String of at most 50 characters.
            ''' </summary>
            Private columnISINCode As System.Data.DataColumn
            
            ''' <summary>
            ''' ManagerName: nullable String of at most 50 characters.
            ''' </summary>
            Private columnManagerName As System.Data.DataColumn
            
            ''' <summary>
            ''' BankCharges: Decimal, never DBNull and writable. A new row starts with DBNull here,
            ''' so it needs an explicit value, zero included, before it can be added.
            ''' </summary>
            Private columnBankCharges As System.Data.DataColumn
            
            ''' <summary>
            ''' qBranchCode: nullable String of at most 50 characters, the last of the eighteen
            ''' columns.
            ''' </summary>
            Private columnqBranchCode As System.Data.DataColumn
            
            ''' <summary>
            ''' DataTable.Clone and Copy obtain their empty target table from CreateInstance.
            ''' Overriding it keeps clones and copies of this table typed as sp_GetKODataDataTable
            ''' instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_GetKODataDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field, by name, to a column that already exists in Columns;
            ''' InitClass, by contrast, creates the columns. The DataColumnCollection string indexer
            ''' returns Nothing for an unknown name. A mismatch therefore leaves that field Nothing
            ''' without raising here, and the failure surfaces later, wherever the field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' These names must match the names given to the DataColumn constructors in
                ' InitClass character for character. Renaming a column in only one place binds
                ' this field to Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnPurcDate = MyBase.Columns("PurcDate")
                Me.columnAccInt = MyBase.Columns("AccInt")
                Me.columnProceed = MyBase.Columns("Proceed")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnFundAddress = MyBase.Columns("FundAddress")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnManagerName = MyBase.Columns("ManagerName")
                Me.columnBankCharges = MyBase.Columns("BankCharges")
                Me.columnqBranchCode = MyBase.Columns("qBranchCode")
            End Sub
            
            ''' <summary>
            ''' Builds a fresh table's schema in two phases. First each column is created with its
            ''' .NET type and added, which fixes its ordinal: qFundCode is column 0, TradeDate
            ''' column 3 and qBranchCode column 17. Then the null, length and read-only rules are
            ''' applied. Reordering the Add calls shifts the ordinal for any code that reads columns
            ''' by index.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The four-argument constructor takes name, type, expression and mapping. Nothing
                ' as the expression makes this a stored column rather than a computed one.
                ' MappingType.Element writes its value as a child element when the table is
                ' serialized to XML.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' TradeDate, PayDate and PurcDate hold Date values; further down, TradeDate and
                ' PayDate are made mandatory while PurcDate is made read-only.
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New System.Data.DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnPurcDate = New System.Data.DataColumn("PurcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurcDate)
                ' AccInt, Proceed, Cost and BankCharges are Decimal, which keeps amounts exact in
                ' base ten, so a value such as 0.1 is stored without binary rounding.
                Me.columnAccInt = New System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccInt)
                Me.columnProceed = New System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProceed)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnAgentCode = New System.Data.DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnCost = New System.Data.DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnFundAddress = New System.Data.DataColumn("FundAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundAddress)
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnISINCode = New System.Data.DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnManagerName = New System.Data.DataColumn("ManagerName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerName)
                Me.columnBankCharges = New System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnqBranchCode = New System.Data.DataColumn("qBranchCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBranchCode)
                ' AllowDBNull = False makes the table reject DBNull in this column. Rows.Add on a
                ' new row whose qFundCode was never set raises NoNullAllowedException, and so does
                ' setting the field to DBNull on a row already in the table.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength applies to String columns. With 15, a 16-character fund code is
                ' rejected on assignment, while one of 15 characters or fewer is stored as given.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' PurcDate gets ReadOnly but no AllowDBNull setting, so it may stay DBNull; AccInt
                ' and Cost below follow the same pattern.
                Me.columnPurcDate.ReadOnly = true
                Me.columnAccInt.ReadOnly = true
                Me.columnProceed.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnAgentCode.AllowDBNull = false
                Me.columnAgentCode.MaxLength = 50
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnCost.ReadOnly = true
                ' FundAddress, ISINCode, ManagerName and qBranchCode get only a length limit, so
                ' each of them may be DBNull.
                Me.columnFundAddress.MaxLength = 350
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnISINCode.MaxLength = 50
                Me.columnManagerName.MaxLength = 50
                ' BankCharges is mandatory but not read-only. Together with the lines above,
                ' eleven of the eighteen columns reject DBNull and three are read-only.
                Me.columnBankCharges.AllowDBNull = false
                Me.columnqBranchCode.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. NewRow asks NewRowFromBuilder for the instance, which
            ''' always builds an sp_GetKODataRow, so the CType cannot fail. The row is not in Rows
            ''' until it is added, and the AllowDBNull checks from InitClass run only at that point.
            ''' The caller must therefore set the eleven mandatory columns first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetKODataRow() As sp_GetKODataRow
                Return CType(Me.NewRow,sp_GetKODataRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for each row it creates, whether through NewRow, loading
            ''' or merging, so each row in this table is an sp_GetKODataRow. The casts in the OnRow
            ''' overrides below rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_GetKODataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it allocates arrays of rows, so row
            ''' arrays it hands back, for example from Select, hold sp_GetKODataRow elements.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetKODataRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so that the untyped RowChanged handlers run, then raises the
            ''' typed event. sp_GetKODataRowChangedEvent is the hidden delegate field Visual Basic
            ''' keeps for the sp_GetKODataRowChanged event. It is Nothing while no handler is
            ''' attached, and in that case the test skips building the event arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetKODataRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers what happened, such as Add, Change or Commit, and
                    ' the typed row spares them from casting e.Row themselves.
                    RaiseEvent sp_GetKODataRowChanged(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a proposed change is applied. An exception thrown by a handler of either
            ''' the base or the typed event propagates out of the operation that caused the change,
            ''' such as a field assignment or Rows.Add, and stops it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetKODataRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowChanging(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. A handler that reads the current values of a row in
            ''' Deleted state gets DeletedRowInaccessibleException, so handlers needing row data
            ''' belong on the Deleting event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetKODataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowDeleted(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion takes effect, while the row's current values can still be
            ''' read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetKODataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKODataRowDeleting(Me, New sp_GetKODataRowChangeEvent(CType(e.Row,sp_GetKODataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
            ''' table entirely instead of staying in Deleted state. A later data-adapter update
            ''' therefore sends no delete for it; row.Delete is the path when the removal must be
            ''' written back. Both paths raise the Deleting and Deleted events above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetKODataRow(ByVal row As sp_GetKODataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type for this table. An XmlSchemaProvider attribute naming
            ''' GetTypedTableSchema, as on spGenDerEventDataTable, points XML serialization at a
            ''' method of this shape. The type is a sequence of XML Schema content, zero or more
            ''' times, followed by one diffgram element, plus fixed namespace and tableTypeName
            ''' attributes. As a side effect, the DataSet's own schema is added to xs unless the
            ''' comparison below finds it already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProDevBo supplies the DataSet namespace and schema; the method is
                ' Shared, so it has no existing instance to use.
                Dim ds As DsProDevBo = New DsProDevBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits elements from the XML Schema namespace, that is, an
                ' inline schema written ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how this object model expresses a
                ' wildcard with unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when a schema for them is known,
                ' and accepts them otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard is for the diffgram namespace, which DataSet uses to carry
                ' rows together with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with the default MaxOccurs of 1, requires exactly one such element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is the DataSet's Namespace, tying serialized data to this
                ' DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed to the class name as a literal, so it does not follow a rename of the
                ' class.
                attribute2.FixedValue = "sp_GetKODataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the DataSet schema; its TargetNamespace decides
                ' whether a comparison is needed.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for that namespace, this block is skipped and the schema
                ' is simply added. Otherwise, each schema already stored under the namespace is
                ' compared with this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is serialized once into s1; each stored schema is
                        ' serialized into s2 in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 between iterations, so the next stored
                            ' schema is not appended to the previous one's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading. For equal
                            ' lengths, both positions are rewound before the byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' unequal pair or when s1 is exhausted. The loop body is empty
                                ' because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: type is returned and
                                ' xs is left unchanged, so repeated calls with the same set do not
                                ' add an identical DataSet schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally also runs on the early Return, so both memory streams are closed
                        ' on every exit from the Try block, including exceptions thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched. The DataSet
                ' schema is added, and the same complex type is returned as in the matching case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenDerEventDataTable
            Inherits System.Data.TypedTableBase(Of spGenDerEventRow)
            
            ''' <summary>
            ''' Each field below holds one column of the spGenDerEvent table. The matching ...Column
            ''' properties return these fields unchanged, and each field stays Nothing until the
            ''' table's initialization assigns it.
            ''' </summary>
            Private columnSelectRow As System.Data.DataColumn
            
            Private columnStatusDesc As System.Data.DataColumn
            
            Private columnActualStatusDesc As System.Data.DataColumn
            
            Private columnStatusFlag As System.Data.DataColumn
            
            Private columnActualStatusFlag As System.Data.DataColumn
            
            Private columnGrpType As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqEventID As System.Data.DataColumn
            
            Private columnPeriodNo As System.Data.DataColumn
            
            Private columnStartDate As System.Data.DataColumn
            
            Private columnEndDate As System.Data.DataColumn
            
            Private columnInitialStartDate As System.Data.DataColumn
            
            Private columnSettlementDate As System.Data.DataColumn
            
            Private columnTradingDays As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnAccruedInterestSC As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnStockDescription As System.Data.DataColumn
            
            Private columnqCountryID As System.Data.DataColumn
            
            Private columnqDerType As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnqIssuerCode As System.Data.DataColumn
            
            Private columnGuaranteedEndDate As System.Data.DataColumn
            
            Private columnfIntRate As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnDerDescription As System.Data.DataColumn
            
            Private columnvaOptType_PutCall As System.Data.DataColumn
            
            Private columnqUnderlyingCode As System.Data.DataColumn
            
            Private columnUnderlyingName As System.Data.DataColumn
            
            Private columniContractMultiple As System.Data.DataColumn
            
            Private columnGearingRatio As System.Data.DataColumn
            
            Private columnUnderlyingCurrency As System.Data.DataColumn
            
            Private columniContractRndOption As System.Data.DataColumn
            
            Private columniContractRndDecimal As System.Data.DataColumn
            
            Private columnExRateSCUC As System.Data.DataColumn
            
            Private columnKOObservation As System.Data.DataColumn
            
            Private columnKIObservation As System.Data.DataColumn
            
            Private columnU_PriceDate As System.Data.DataColumn
            
            Private columnU_Price As System.Data.DataColumn
            
            Private columnFundName As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnDaysToMaturity As System.Data.DataColumn
            
            Private columnDaysToNCD As System.Data.DataColumn
            
            Private columnStrikePrice As System.Data.DataColumn
            
            Private columnKOPrice As System.Data.DataColumn
            
            Private columnKIPrice As System.Data.DataColumn
            
            Private columnSpotPrice As System.Data.DataColumn
            
            Private columnMasterPeriodNo As System.Data.DataColumn
            
            Private columnAccuDecu_LNBD As System.Data.DataColumn
            
            Private columnAccuDecu_NBD As System.Data.DataColumn
            
            Private columnAccuDecu_GBD As System.Data.DataColumn
            
            Private columnUL_Unit As System.Data.DataColumn
            
            Private columnUL_UnitRnd As System.Data.DataColumn
            
            Private columnUL_MTMGL As System.Data.DataColumn
            
            Private columnLstObsDate As System.Data.DataColumn
            
            Private columnUnderlyingOthCode As System.Data.DataColumn
            
            Private columnAgentName As System.Data.DataColumn
            
            Private columnqCompanyID As System.Data.DataColumn
            
            Private columnEarliestKODate As System.Data.DataColumn
            
            Private columnEarliestKOPeriodNo As System.Data.DataColumn
            
            Private columnSumAccuDecu_LNBD As System.Data.DataColumn
            
            Private columnSumAccuDecu_NBD As System.Data.DataColumn
            
            Private columnSumAccDecu_GBD As System.Data.DataColumn
            
            Private columnEarliestKOPrice As System.Data.DataColumn
            
            Private columnEarliestPeriodKOPrice As System.Data.DataColumn
            
            Private columnTotalBD As System.Data.DataColumn
            
            Private columnNoOfUnitToDate As System.Data.DataColumn
            
            Private columnCostToDate As System.Data.DataColumn
            
            Private columnFixingUnit As System.Data.DataColumn
            
            Private columnFixingCost As System.Data.DataColumn
            
            Private columnKnockOut As System.Data.DataColumn
            
            Private columnKnockOutStatus As System.Data.DataColumn
            
            Private columnKnockInStatus As System.Data.DataColumn
            
            Private columnRowNum As System.Data.DataColumn
            
            Private columnPerc_ToKO As System.Data.DataColumn
            
            Private columnPerc_ToKI As System.Data.DataColumn
            
            Private columnPerc_ToStrike As System.Data.DataColumn
            
            Private columnPerc_Perf As System.Data.DataColumn
            
            Private columnMasterRow As System.Data.DataColumn
            
            Private columnKIFractionalUnit As System.Data.DataColumn
            
            Private columnKIResidualCash As System.Data.DataColumn
            
            Private columnKIFractionalPrice As System.Data.DataColumn
            
            Private columnCheckKIData As System.Data.DataColumn
            
            Private columnMaxKOPeriodNO As System.Data.DataColumn
            
            Private columnMaxKODate As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named spGenDerEvent. BeginInit and EndInit bracket InitClass
            ''' so the base table can defer finishing its setup until all of InitClass has run;
            ''' EndInit therefore has to stay after InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenDerEvent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from a plain DataTable, not its columns or rows, and
            ''' calls neither InitClass nor InitVars. table.DataSet is dereferenced, so table must
            ''' belong to a DataSet; a standalone table raises NullReferenceException at the first
            ''' comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet, so settings it merely shares are not fixed on this
                ' table. For example, a source whose Locale equals its DataSet's leaves this
                ' table's Locale unset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by ToString, that is, by culture name, so two CultureInfo
                ' objects for the same culture count as equal even when they are different
                ' instances.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally; MinimumCapacity only
                ' presizes row storage and does not limit the row count.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base DataTable constructor restores the table from
            ''' info. InitVars must run after it, because the restored columns exist only once the
            ''' base constructor has returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every ...Column property here, this returns the field directly with no lookup.
            ''' Callers use these objects to address the column, for example
            ''' row(table.SelectRowColumn), instead of repeating its name as a string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SelectRowColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSelectRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StatusDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStatusDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ActualStatusDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActualStatusDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StatusFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStatusFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ActualStatusFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActualStatusFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GrpTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGrpType
                End Get
            End Property
            
            ''' <summary>
            ''' Each property returns the table's own DataColumn instance, not a copy. Changing a
            ''' property on it, such as DefaultValue, therefore changes the column for every row
            ''' added afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PeriodNoColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPeriodNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property InitialStartDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInitialStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettlementDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettlementDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradingDaysColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradingDays
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCodeColumn and qStockCodeColumn belong to spGenDerEvent. They are distinct
            ''' DataColumn objects from the same-named columns of sp_GetKODataDataTable, and using a
            ''' column from one table to index a row of the other raises an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockDescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Declares events whose handlers are of type spGenDerEventRowChangeEventHandler, in
            ''' the same pattern as sp_GetKODataDataTable's typed row events. Visual Basic backs
            ''' each event with a private delegate field named after the event plus Event, for
            ''' example spGenDerEventRowChangingEvent. That field holds Nothing until a handler is
            ''' attached with AddHandler or Handles.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenDerEventRowChanging As spGenDerEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenDerEventRowChanged As spGenDerEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenDerEventRowDeleting As spGenDerEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenDerEventRowDeleted As spGenDerEventRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
