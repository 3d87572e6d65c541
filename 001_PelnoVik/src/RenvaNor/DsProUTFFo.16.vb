' Extends a strongly typed DataSet with two nested DataTables whose rows are keyed by a
' transaction id string. The first table builds its columns in a fixed order and makes qUTFTrnID a
' unique, non-null primary key. It also offers typed add, find and remove helpers, forwards row
' events as typed events, and supplies an XML schema for serialization. The second table keeps one
' DataColumn field per column, exposed through read-only properties, and has constructors for
' fresh creation, for copying settings from another table, and for deserialization. Column fields
' are filled either by InitClass or by InitVars (lookup by name), and typed column access depends
' on one of them having run.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spUTFMatchingProcessDataTable
            Inherits TypedTableBase(Of spUTFMatchingProcessRow)
            
            ''' <summary>
            ''' Builds a typed row in one call. NewRow hands back a detached row, the 33 arguments
            ''' are written through ItemArray by position, and Rows.Add attaches the row, which is
            ''' where the table's constraints are checked. Adding a second row whose qUTFTrnID
            ''' equals one already present raises a ConstraintException, and the earlier row stays
            ''' as it was. The numeric and date parameters are value types, so this overload cannot
            ''' leave those columns null; NewspUTFMatchingProcessRow builds a row that can have
            ''' gaps.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFMatchingProcessRow(ByVal qUTFTrnID As String, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal SettleDate As Date, ByVal qCPCode As String, ByVal qAgentCode As String, ByVal qTrnCode As String, ByVal qStockCode As String, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommAmt As Decimal, ByVal BaseCommRate As Double, ByVal CommAdj As Decimal, ByVal CpgCommAmt As Decimal, ByVal TranPrice As Double, ByVal FundName As String, ByVal StockName As String, ByVal ServiceFee As Decimal, ByVal PRSSplit As Integer, ByVal PRSOriUTFID As String, ByVal PRSAccType As String, ByVal SettleCurrency As String, ByVal UnitRounding As Integer, ByVal qCampaignCode As String) As spUTFMatchingProcessRow
                ' The cast holds because NewRow goes through NewRowFromBuilder below, which makes
                ' every row of this table a spUTFMatchingProcessRow.
                Dim rowspUTFMatchingProcessRow As spUTFMatchingProcessRow = CType(Me.NewRow,spUTFMatchingProcessRow)
                ' Array positions must follow the column order set in InitClass: index 0 goes to
                ' qUTFTrnID, index 9 to TranUnit and index 32 to qCampaignCode. If either side is
                ' reordered, values land in the wrong columns or fail conversion, for example a
                ' fund name landing in a Date column.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, FundName, StockName, ServiceFee, PRSSplit, PRSOriUTFID, PRSAccType, SettleCurrency, UnitRounding, qCampaignCode}
                rowspUTFMatchingProcessRow.ItemArray = columnValuesArray
                ' Attaching the row runs the unique and non-null checks; if one throws, the row is
                ' not added and the caller never receives it.
                Me.Rows.Add(rowspUTFMatchingProcessRow)
                Return rowspUTFMatchingProcessRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches by primary key, which exists only because the UniqueConstraint in
            ''' InitClass is created with its primary-key flag set. It returns Nothing when no row
            ''' has the given id, so callers must test the result. String matching follows the
            ''' table's CaseSensitive setting, so by default "ab1" and "AB1" are treated as the same
            ''' key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessRow
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an object made by CreateInstance, so the
                ' cast to this type is valid. InitVars then repoints the clone's column fields at
                ' its own columns by name; without it the clone's column accessors would not refer
                ' to the columns the clone holds.
                Dim cln As spUTFMatchingProcessDataTable = CType(MyBase.Clone,spUTFMatchingProcessDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable uses this factory when it needs a new table of the same kind, as in
                ' Clone, so copies stay of this typed class rather than a plain DataTable.
                Return New spUTFMatchingProcessDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Rebinds each column field by name to a column that already exists, for tables
                ' whose columns were made elsewhere, such as a clone. Each name must match the one
                ' given in InitClass exactly. The name indexer returns Nothing for an unknown
                ' name, so a misspelled name leaves its field empty without raising an error here.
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
                ' Creates the columns and their rules for a new table. The order of the
                ' Columns.Add calls fixes each column's ordinal, which ItemArray in
                ' AddspUTFMatchingProcessRow relies on. MappingType.Element writes each value as a
                ' child element when the table is serialized to XML.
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
                ' Passing True as the last argument makes this constraint the table's primary key,
                ' which FindByqUTFTrnID needs; the next two lines repeat the non-null and unique
                ' rules on the column itself.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.Unique = true
                ' MaxLength applies to String columns and caps the character count: a 20-character
                ' qUTFTrnID is refused, while one of 19 characters is accepted. PRSOriUTFID below
                ' has the same limit of 19.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCPCode.MaxLength = 15
                Me.columnqAgentCode.MaxLength = 15
                ' qTrnCode and, further down, PRSAccType allow at most two characters, and
                ' SettleCurrency allows three.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqStockCode.MaxLength = 50
                ' FundName and StockName are the only columns besides the key that reject DBNull,
                ' so a row left without them cannot be added, and those values cannot be cleared
                ' once set.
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
            Public Function NewspUTFMatchingProcessRow() As spUTFMatchingProcessRow
                ' Returns a detached row with every column at DBNull. The row joins the table only
                ' when passed to Rows.Add, and before that qUTFTrnID, FundName and StockName must
                ' be set or the add fails.
                Return CType(Me.NewRow,spUTFMatchingProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for each row it creates, so rows made by NewRow or
                ' while loading data are of the typed row class.
                Return New spUTFMatchingProcessRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it allocates row arrays, so
                ' arrays it returns can hold this table's typed rows.
                Return GetType(spUTFMatchingProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before the typed spUTFMatchingProcessRowChanged subscribers. The cast cannot
                ' fail because this table creates only spUTFMatchingProcessRow objects.
                MyBase.OnRowChanged(e)
                RaiseEvent spUTFMatchingProcessRowChanged(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the proposed values are committed; an exception thrown by either
                ' the base or the typed handlers ends the change, and the row keeps its previous
                ' values.
                MyBase.OnRowChanging(e)
                RaiseEvent spUTFMatchingProcessRowChanging(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after a row has been marked deleted, passing the same row and action to
                ' typed subscribers; field values of a deleted row can no longer be read through
                ' its current version.
                MyBase.OnRowDeleted(e)
                RaiseEvent spUTFMatchingProcessRowDeleted(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion while the row's values are still readable, so typed
                ' handlers can inspect the row that is about to go.
                MyBase.OnRowDeleting(e)
                RaiseEvent spUTFMatchingProcessRowDeleting(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUTFMatchingProcessRow(ByVal row As spUTFMatchingProcessRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no pending delete is left for a later DataAdapter update to send.
                ' Passing a row that is not in this table raises an exception.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own. The type
            ''' is a sequence of any number of inline XSD elements followed by one diffgram element,
            ''' plus two fixed attributes naming the DataSet namespace and this table class. As a
            ''' side effect it adds the DataSet's full schema to xs, unless the set already holds
            ''' one for the same target namespace that passes the byte comparison below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet is made only to read its Namespace and its serializable schema;
                ' its data is never used.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue marks the inline schema elements as
                ' optional and unbounded, while the diffgram entry below must occur at least once.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only where a schema for them is
                ' available and skips them otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' This is the diffgram namespace DataSet uses in XML to record row states and
                ' original values.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed values make the attribute content part of the type, so any other namespace
                ' or table name does not match it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUTFMatchingProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the DataSet's full schema, which both the
                ' comparison and the final Add use.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Contains is keyed on target namespace only, so a hit still has to be compared
                ' byte by byte with each schema registered under that namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is emptied for each candidate, so bytes from a longer earlier
                            ' schema cannot linger after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different written length cannot be equal, so only equal
                            ' lengths go on to the byte comparison; for example, 4,210 bytes
                            ' against 4,212 bytes is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the loop stops at the
                                ' first test whose bytes differ or once s1 is at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length is taken as a match, and the method
                                ' returns without adding dsSchema, so xs keeps a single copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return above and exceptions from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none compared equal; the
                ' DataSet schema is added, and the same complex type is returned on both paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFMatchingProcessEditDataTable
            Inherits TypedTableBase(Of spUTFMatchingProcessEditRow)
            
            ''' <summary>
            ''' Each column field caches one DataColumn of this table and is read by the matching
            ''' read-only Column property; it stays Nothing until the constructor path that fills it
            ''' has run.
            ''' </summary>
            Private columnqUTFTrnID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnTranUnit As DataColumn
            
            Private columnGrossProceed As DataColumn
            
            Private columnNetProceed As DataColumn
            
            Private columnNetInvAmt As DataColumn
            
            Private columnUpfrontRate As DataColumn
            
            Private columnUpfrontCharge As DataColumn
            
            Private columnUpfrontRebate As DataColumn
            
            Private columnBankCharges As DataColumn
            
            Private columnGSTAmount As DataColumn
            
            Private columnCpgUpFrAmt As DataColumn
            
            Private columnBaseCommAmt As DataColumn
            
            Private columnBaseCommRate As DataColumn
            
            Private columnCommAdj As DataColumn
            
            Private columnCpgCommAmt As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnUnitRounding As DataColumn
            
            Private columnqCampaignCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnSettleCurrency As DataColumn
            
            Private columnServiceFee As DataColumn
            
            Private columnPRSOriUTFID As DataColumn
            
            ''' <summary>
            ''' Names the table before building its columns and wraps the build in BeginInit and
            ''' EndInit, so the table treats the column setup as one initialization that completes
            ''' at EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFMatchingProcessEdit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, not columns or rows, from another table. CaseSensitive,
            ''' Locale and Namespace are copied only when the source table overrides its DataSet's
            ''' value, so otherwise this table keeps following its own containing DataSet. The
            ''' source must belong to a DataSet: table.DataSet is read without a check, so a
            ''' standalone table raises NullReferenceException at the first comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name through ToString, so two culture objects for the
                ' same culture, such as two en-US instances, count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is restored from a serialization stream. The base constructor
            ''' rebuilds the columns from info, and InitVars then binds the column fields to them,
            ''' because InitClass does not run on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field without a lookup, so it reflects
            ''' whatever the constructor bound; for a table whose fields were never set, it returns
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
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
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Column objects returned by these properties belong to this table instance, so a
            ''' column taken from one instance cannot be used to index rows of another.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Events for typed row-change and delete notifications on this table, each using
            ''' spUTFMatchingProcessEditRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowChanging As spUTFMatchingProcessEditRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowChanged As spUTFMatchingProcessEditRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowDeleting As spUTFMatchingProcessEditRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowDeleted As spUTFMatchingProcessEditRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
