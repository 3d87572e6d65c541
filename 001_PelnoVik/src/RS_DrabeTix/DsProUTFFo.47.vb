' Defines, inside a typed DataSet, a strongly typed DataTable of fund transaction records, with
' dates, units, proceeds, charges and commissions, and declares the column fields of a second
' typed table. InitClass builds the columns and key rules once. InitVars re-reads the same columns
' by name so the private fields point at the live column objects after cloning. NewRowFromBuilder
' makes every row the typed row class, and the overridden row hooks re-raise the base DataTable
' notifications as typed events carrying that row. GetTypedTableSchema supplies the XML schema
' type used when the table is serialized on its own.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spUTFMatchingProcessRetailDataTable
            Inherits TypedTableBase(Of spUTFMatchingProcessRetailRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has finished its own change handling,
            ''' so handlers see the committed values and the row already cast to the typed row
            ''' class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowChanged As spUTFMatchingProcessRetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current column values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowDeleting As spUTFMatchingProcessRetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has taken effect; the row passed is then
            ''' in the Deleted state, and reading its current values throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowDeleted As spUTFMatchingProcessRetailRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUTFMatchingProcessRetailRow(ByVal row As spUTFMatchingProcessRetailRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFMatchingProcessRetailRow(ByVal qUTFTrnID As String, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal SettleDate As Date, ByVal qCPCode As String, ByVal qAgentCode As String, ByVal qTrnCode As String, ByVal qStockCode As String, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommAmt As Decimal, ByVal BaseCommRate As Double, ByVal CommAdj As Decimal, ByVal CpgCommAmt As Decimal, ByVal TranPrice As Double, ByVal FundName As String, ByVal StockName As String, ByVal ServiceFee As Decimal, ByVal PRSSplit As Integer, ByVal PRSOriUTFID As String, ByVal PRSAccType As String, ByVal SettleCurrency As String, ByVal UnitRounding As Integer, ByVal qCampaignCode As String) As spUTFMatchingProcessRetailRow
                Dim rowspUTFMatchingProcessRetailRow As spUTFMatchingProcessRetailRow = CType(Me.NewRow,spUTFMatchingProcessRetailRow)
                ' ItemArray assigns by position, so this array must keep the column order of
                ' InitClass: the first value goes to qUTFTrnID, the tenth (TranUnit) to the tenth
                ' column, and so on; swapping two same-typed arguments would silently store them
                ' in each other's columns.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, FundName, StockName, ServiceFee, PRSSplit, PRSOriUTFID, PRSAccType, SettleCurrency, UnitRounding, qCampaignCode}
                ' Filling the row while it is still detached is what allows SettleDate to be set
                ' here, since that column is read-only once a row is in the table.
                rowspUTFMatchingProcessRetailRow.ItemArray = columnValuesArray
                ' Adding the row enforces the key and null rules: a qUTFTrnID already in the
                ' table, or Nothing for FundName or StockName (stored as DBNull), throws, and the
                ' row stays detached.
                Me.Rows.Add(rowspUTFMatchingProcessRetailRow)
                Return rowspUTFMatchingProcessRetailRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessRetailRow
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessRetailRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spUTFMatchingProcessRetailDataTable = CType(MyBase.Clone,spUTFMatchingProcessRetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spUTFMatchingProcessRetailDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnTranUnit = MyBase.Columns("TranUnit")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
                Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
                Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnBankCharges = MyBase.Columns("BankCharges")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnServiceFee = MyBase.Columns("ServiceFee")
                Me.columnPRSSplit = MyBase.Columns("PRSSplit")
                Me.columnPRSOriUTFID = MyBase.Columns("PRSOriUTFID")
                Me.columnPRSAccType = MyBase.Columns("PRSAccType")
                Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
                Me.columnUnitRounding = MyBase.Columns("UnitRounding")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTranUnit = New DataColumn("TranUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetInvAmt = New DataColumn("NetInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnUpfrontRebate = New DataColumn("UpfrontRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnBankCharges = New DataColumn("BankCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnGSTAmount = New DataColumn("GSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnCommAdj = New DataColumn("CommAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnServiceFee = New DataColumn("ServiceFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceFee)
                Me.columnPRSSplit = New DataColumn("PRSSplit", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSSplit)
                Me.columnPRSOriUTFID = New DataColumn("PRSOriUTFID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSOriUTFID)
                Me.columnPRSAccType = New DataColumn("PRSAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSAccType)
                Me.columnSettleCurrency = New DataColumn("SettleCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleCurrency)
                Me.columnUnitRounding = New DataColumn("UnitRounding", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitRounding)
                Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                ' The True argument makes this unique constraint the table's primary key, which is
                ' what Rows.Find in FindByqUTFTrnID relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
                ' The key column rejects nulls and holds at most 19 characters, so a 20-character
                ' ID is refused when the row is set or added.
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.Unique = true
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                ' SettleDate can be given a value while a row is detached, as
                ' AddspUTFMatchingProcessRetailRow does, but assigning it after the row is in the
                ' table throws ReadOnlyException.
                Me.columnSettleDate.ReadOnly = true
                Me.columnqCPCode.MaxLength = 15
                Me.columnqAgentCode.MaxLength = 15
                ' qTrnCode and PRSAccType are capped at 2 characters, and SettleCurrency at 3
                ' characters.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqStockCode.MaxLength = 50
                ' FundName and StockName are the only columns besides the key that reject nulls,
                ' so a row lacking either one is refused when added.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
                Me.columnPRSOriUTFID.MaxLength = 19
                Me.columnPRSAccType.MaxLength = 2
                Me.columnSettleCurrency.MaxLength = 3
                Me.columnqCampaignCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUTFMatchingProcessRetailRow() As spUTFMatchingProcessRetailRow
                Return CType(Me.NewRow,spUTFMatchingProcessRetailRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spUTFMatchingProcessRetailRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spUTFMatchingProcessRetailRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spUTFMatchingProcessRetailRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUTFMatchingProcessRetailRowChanged(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spUTFMatchingProcessRetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUTFMatchingProcessRetailRowChanging(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUTFMatchingProcessRetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUTFMatchingProcessRetailRowDeleted(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUTFMatchingProcessRetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUTFMatchingProcessRetailRowDeleting(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUTFMatchingProcessRetailRow(ByVal row As spUTFMatchingProcessRetailRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProUTFFo supplies both the namespace value for the fixed attribute
                ' and the full dataset schema that is added to the caller's set.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the way XmlSchemaParticle expresses an unbounded maximum
                ' occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates only the elements whose schema is known and lets the
                ' rest pass.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of one, so exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUTFMatchingProcessRetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to the caller's set only when no identical copy is
                ' already there: each schema under the same target namespace is written out and
                ' compared byte for byte with this one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused, while s2 is cleared with SetLength(0)
                        ' before each candidate so no bytes from the previous schema remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 ends;
                                ' since the lengths are equal, neither stream can run out first.
                                ' For two 500-byte schemas that differ at the 41st byte, the loop
                                ' stops with Position at 41, not 500, and the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already holds this schema and the type is returned without
                                ' adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when none of its schemas matched byte
                ' for byte; in the second case the set ends up with one more schema under that
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFSecurityPdfDataTable
            Inherits TypedTableBase(Of aaUTFSecurityPdfRow)
            
            ''' <summary>
            ''' Each of these fields holds one DataColumn of this table, one field per column; they
            ''' are private, so code outside the class cannot reach the column objects through them.
            ''' </summary>
            Private columnqUTFLink As DataColumn
            
            Private columnAltUTFCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnMaxUnits As DataColumn
            
            Private columnSwitchFlag As DataColumn
            
            Private columnMinSwitchUnit As DataColumn
            
            Private columnqSwitchGroup As DataColumn
            
            Private columnqUTFComCategory As DataColumn
            
            Private columnPriceRounding As DataColumn
            
            Private columnUnitRounding As DataColumn
            
            Private columnFeederManager As DataColumn
            
            Private columnFeederCom As DataColumn
            
            Private columnFeederTrailerRate As DataColumn
            
            Private columnMngFeeRate As DataColumn
            
            Private columnRedeemMethod As DataColumn
            
            Private columnMinRedeemAmt As DataColumn
            
            Private columnqUTFClassCode As DataColumn
            
            Private columnqUTFType As DataColumn
            
            Private columnqUTFStructure As DataColumn
            
            Private columnUTFUniverse As DataColumn
            
            Private columnBenchmark As DataColumn
            
            Private columnUTFTenure As DataColumn
            
            Private columnManager As DataColumn
            
            Private columnTrustee As DataColumn
            
            Private columnqBankAccountCode As DataColumn
            
            Private columnSettlementLag As DataColumn
            
            Private columnMinUTFSize As DataColumn
            
            Private columnMinAccBalance As DataColumn
            
            Private columnMinInitInvAmt As DataColumn
            
            Private columnMinAddInvAmt As DataColumn
            
            Private columnStartDate As DataColumn
            
            Private columnInitialOfferPeriod As DataColumn
            
            Private columnEndofIOP As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnFinancialYearEnd As DataColumn
            
            Private columnDistributionPolicy As DataColumn
            
            Private columnInvestmentPolicy As DataColumn
            
            Private columnTrailerFlag As DataColumn
            
            Private columnEPFApproved As DataColumn
            
            Private columnEPFSchemeFlag As DataColumn
            
            Private columnUpFrontCalcMethod As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnUTFClearBasis As DataColumn
            
            Private columnUpfrontInCost As DataColumn
            
            Private columnReInvWithCost As DataColumn
            
            Private columnFXSource As DataColumn
            
            Private columnMaxSettLagType As DataColumn
            
            Private columnMaxSettLag As DataColumn
            
            Private columnPerfFeeRate As DataColumn
            
            Private columnHurdleRate As DataColumn
            
            Private columnqUTFProcessGrpID As DataColumn
            
            Private columnPRSSchemeFlag As DataColumn
            
            Private columnCrSettlementLag As DataColumn
            
            Private columnCoolingOffDay As DataColumn
            
            Private columnAnnualExpRatio As DataColumn
            
            Private columnInternalFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
        End Class
        
    End Class
    
End Namespace
