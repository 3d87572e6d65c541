' Defines strongly typed DataSet tables for agent commission history: an account history detail
' table keyed on close date, agent code, asset class and currency, and an override history table
' whose column fields, constructors and column accessors are shown. New rows come from NewRow,
' which calls NewRowFromBuilder to produce typed rows; they are filled by position through
' ItemArray and added to Rows, where the unique key and the AllowDBNull and MaxLength rules set in
' InitClass are enforced. Each row change and delete notification from the base DataTable is
' raised again as a typed event after the base handler runs. InitVars must run after cloning or
' deserialization so the column fields refer to the table's own columns. GetTypedTableSchema
' builds an XML schema type for the table and adds the DataSet's schema to the caller's schema set
' unless a byte-identical copy is already there.
Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentAccountHstDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentAccountHstDetailRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base DataTable has run its own deleting handling, so
        ''' handlers receive the typed row while it is still present and its values can still be
        ''' read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstDetailRowDeleting As _AgentAccountHstDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base deletion handling has finished; by then the row
        ''' is deleted, so reading its current values may fail.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstDetailRowDeleted As _AgentAccountHstDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentAccountHstDetailRow(ByVal row As _AgentAccountHstDetailRow)
            ' Rows.Add checks the four-column unique key and every non-null column; a duplicate
            ' key or a missing required value throws and the row stays detached.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentAccountHstDetailRow(ByVal closeDate As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String, ByVal Currency As String, ByVal PrevCloseDate As Date, ByVal SaleVolume As Decimal, ByVal SaleVolwComm As Decimal, ByVal SaleComm As Decimal, ByVal SaleAgencyComm As Decimal, ByVal SaleLendingComm As Decimal, ByVal SaleOverrideComm As Decimal, ByVal BaseComm As Decimal, ByVal BaseCommGST As Decimal, ByVal OverrideComm As Decimal, ByVal OverrideCommGST As Decimal, ByVal LendingComm As Decimal, ByVal LendingCommGST As Decimal, ByVal TotalCommEarn As Decimal, ByVal CommGST As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentAccountHstDetailRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row always
            ' succeeds; the row is detached and unchecked against the key until it is added.
            Dim row_AgentAccountHstDetailRow As _AgentAccountHstDetailRow = CType(Me.NewRow,_AgentAccountHstDetailRow)
            ' Twenty-one values, one per column in InitClass order; adding or reordering a column
            ' means changing this array and the parameter list together.
            Dim columnValuesArray() As Object = New Object() {closeDate, qAgentCode, qCommAssetClass, Currency, PrevCloseDate, SaleVolume, SaleVolwComm, SaleComm, SaleAgencyComm, SaleLendingComm, SaleOverrideComm, BaseComm, BaseCommGST, OverrideComm, OverrideCommGST, LendingComm, LendingCommGST, TotalCommEarn, CommGST, KeyInBy, KeyInDate}
            ' Assigning ItemArray sets every column at once by index; an array longer than the
            ' column count throws, and a value of the wrong type or over a MaxLength limit is
            ' rejected here rather than on Add.
            row_AgentAccountHstDetailRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so the unique key and non-null
            ' checks run against complete data; a duplicate closeDate, qAgentCode, qCommAssetClass
            ' and Currency combination throws ConstraintException.
            Me.Rows.Add(row_AgentAccountHstDetailRow)
            ' Returns the same row instance, now attached to this table, so the caller can edit it
            ' further or pass it to Remove_AgentAccountHstDetailRow.
            Return row_AgentAccountHstDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycloseDateqAgentCodeqCommAssetClassCurrency(ByVal closeDate As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String, ByVal Currency As String) As _AgentAccountHstDetailRow
            ' Rows.Find searches by the primary key that the constraint in InitClass sets on
            ' closeDate, qAgentCode, qCommAssetClass and Currency, so the array must list the
            ' values in exactly that order. It returns Nothing when no row matches, and the cast
            ' passes Nothing through unchanged, so callers must check for it.
            Return CType(Me.Rows.Find(New Object() {closeDate, qAgentCode, qCommAssetClass, Currency}),_AgentAccountHstDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, and it creates the new table
            ' through CreateInstance, so the cast to the typed table holds.
            Dim cln As _AgentAccountHstDetailDataTable = CType(MyBase.Clone,_AgentAccountHstDetailDataTable)
            ' The clone's column fields are still unset at this point; InitVars binds them to the
            ' clone's own columns so its typed accessors do not point at nothing or at this
            ' table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone and Copy so the copy is this typed table rather than a plain
            ' DataTable.
            Return New _AgentAccountHstDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncloseDate = MyBase.Columns("closeDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnPrevCloseDate = MyBase.Columns("PrevCloseDate")
            Me.columnSaleVolume = MyBase.Columns("SaleVolume")
            Me.columnSaleVolwComm = MyBase.Columns("SaleVolwComm")
            Me.columnSaleComm = MyBase.Columns("SaleComm")
            Me.columnSaleAgencyComm = MyBase.Columns("SaleAgencyComm")
            Me.columnSaleLendingComm = MyBase.Columns("SaleLendingComm")
            Me.columnSaleOverrideComm = MyBase.Columns("SaleOverrideComm")
            Me.columnBaseComm = MyBase.Columns("BaseComm")
            Me.columnBaseCommGST = MyBase.Columns("BaseCommGST")
            Me.columnOverrideComm = MyBase.Columns("OverrideComm")
            Me.columnOverrideCommGST = MyBase.Columns("OverrideCommGST")
            Me.columnLendingComm = MyBase.Columns("LendingComm")
            Me.columnLendingCommGST = MyBase.Columns("LendingCommGST")
            Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
            Me.columnCommGST = MyBase.Columns("CommGST")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncloseDate = New Global.System.Data.DataColumn("closeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncloseDate)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnPrevCloseDate = New Global.System.Data.DataColumn("PrevCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrevCloseDate)
            Me.columnSaleVolume = New Global.System.Data.DataColumn("SaleVolume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleVolume)
            Me.columnSaleVolwComm = New Global.System.Data.DataColumn("SaleVolwComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleVolwComm)
            Me.columnSaleComm = New Global.System.Data.DataColumn("SaleComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleComm)
            Me.columnSaleAgencyComm = New Global.System.Data.DataColumn("SaleAgencyComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleAgencyComm)
            Me.columnSaleLendingComm = New Global.System.Data.DataColumn("SaleLendingComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleLendingComm)
            Me.columnSaleOverrideComm = New Global.System.Data.DataColumn("SaleOverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleOverrideComm)
            Me.columnBaseComm = New Global.System.Data.DataColumn("BaseComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseComm)
            Me.columnBaseCommGST = New Global.System.Data.DataColumn("BaseCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommGST)
            Me.columnOverrideComm = New Global.System.Data.DataColumn("OverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideComm)
            Me.columnOverrideCommGST = New Global.System.Data.DataColumn("OverrideCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideCommGST)
            Me.columnLendingComm = New Global.System.Data.DataColumn("LendingComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLendingComm)
            Me.columnLendingCommGST = New Global.System.Data.DataColumn("LendingCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLendingCommGST)
            Me.columnTotalCommEarn = New Global.System.Data.DataColumn("TotalCommEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCommEarn)
            Me.columnCommGST = New Global.System.Data.DataColumn("CommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommGST)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this constraint the table's primary key as well as a uniqueness
            ' rule, which is what FindBycloseDateqAgentCodeqCommAssetClassCurrency and Rows.Find
            ' rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncloseDate, Me.columnqAgentCode, Me.columnqCommAssetClass, Me.columnCurrency}, true))
            ' Every column in this table is marked non-null, so a row built through
            ' New_AgentAccountHstDetailRow must have each column set before it is added.
            Me.columncloseDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            ' MaxLength applies to string values, so assigning an agent code longer than 15
            ' characters throws instead of being cut short; the same holds for the other limits
            ' below.
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqCommAssetClass.AllowDBNull = false
            Me.columnqCommAssetClass.MaxLength = 10
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnPrevCloseDate.AllowDBNull = false
            Me.columnSaleVolume.AllowDBNull = false
            Me.columnSaleVolwComm.AllowDBNull = false
            Me.columnSaleComm.AllowDBNull = false
            Me.columnSaleAgencyComm.AllowDBNull = false
            Me.columnSaleLendingComm.AllowDBNull = false
            Me.columnSaleOverrideComm.AllowDBNull = false
            Me.columnBaseComm.AllowDBNull = false
            Me.columnBaseCommGST.AllowDBNull = false
            Me.columnOverrideComm.AllowDBNull = false
            Me.columnOverrideCommGST.AllowDBNull = false
            Me.columnLendingComm.AllowDBNull = false
            Me.columnLendingCommGST.AllowDBNull = false
            Me.columnTotalCommEarn.AllowDBNull = false
            Me.columnCommGST.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy is required and capped at 50 characters, while KeyInDate is a required Date
            ' with no default value.
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentAccountHstDetailRow() As _AgentAccountHstDetailRow
            ' Returns a detached row with no values set. The caller fills it and passes it to
            ' Add_AgentAccountHstDetailRow; leaving any non-null column unset causes that add to
            ' fail.
            Return CType(Me.NewRow,_AgentAccountHstDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The hook that NewRow and the table's loading code use to build rows, which keeps
            ' every row in this table a _AgentAccountHstDetailRow.
            Return New _AgentAccountHstDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it creates typed row arrays.
            Return GetType(_AgentAccountHstDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the untyped RowChanged event fires before the typed
            ' one. The cast is valid because NewRowFromBuilder only creates typed rows.
            MyBase.OnRowChanged(e)
            ' Listeners see the same row and DataRowAction as the base event, for example Add
            ' after Rows.Add or Change after an edit is ended.
            RaiseEvent _AgentAccountHstDetailRowChanged(Me, New _AgentAccountHstDetailRowChangeEvent(CType(e.Row,_AgentAccountHstDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers of the typed Changing event run after the base RowChanging handlers;
            ' throwing from either one cancels the pending change.
            MyBase.OnRowChanging(e)
            RaiseEvent _AgentAccountHstDetailRowChanging(Me, New _AgentAccountHstDetailRowChangeEvent(CType(e.Row,_AgentAccountHstDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _AgentAccountHstDetailRowDeleted(Me, New _AgentAccountHstDetailRowChangeEvent(CType(e.Row,_AgentAccountHstDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _AgentAccountHstDetailRowDeleting(Me, New _AgentAccountHstDetailRowChangeEvent(CType(e.Row,_AgentAccountHstDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentAccountHstDetailRow(ByVal row As _AgentAccountHstDetailRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so the row will
            ' not appear as a pending deletion when changes are later sent back to a data store.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
            ' schema; it holds no rows.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue means zero or more embedded schema
            ' elements, read with lax validation.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required after
            ' the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute carrying the DataSet namespace, so readers can tell which schema
            ' the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table type is given by name, which lets a reader identify the typed table inside
            ' the shared DataSet schema.
            attribute2.FixedValue = "_AgentAccountHstDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas for the same target
            ' namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared byte for byte
                    ' against each candidate already in the set.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written into it, so bytes from an
                        ' earlier, longer schema cannot remain in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips most candidates cheaply, because byte
                        ' comparison only makes sense when both streams are the same size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams together and stops at the first differing byte or
                            ' at the end of s1. For example, with two 1000-byte schemas that first
                            ' differ at index 500, the loop exits with s1.Position at 501, so the
                            ' candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered; the method returns without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none is byte-identical; the DataSet
            ' schema is added and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentOverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentOverrideHistoryRow)
        
        ''' <summary>
        ''' Holds the column objects returned by the Column properties below. They are assigned only
        ''' through InitClass and InitVars, which the constructors call, and they are Nothing before
        ''' that.
        ''' </summary>
        Private columnqOverrideID As Global.System.Data.DataColumn
        
        Private columnCloseDate As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqAgentcode As Global.System.Data.DataColumn
        
        Private columnqSubAgentcode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCommAssetClass As Global.System.Data.DataColumn
        
        Private columnAccountCAT As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCovenantCode As Global.System.Data.DataColumn
        
        Private columnCovenantLevel As Global.System.Data.DataColumn
        
        Private columnAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentRank As Global.System.Data.DataColumn
        
        Private columnSubAgentSales As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnTotalSalesComm As Global.System.Data.DataColumn
        
        Private columnTotalSalesCommTax As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesComm As Global.System.Data.DataColumn
        
        Private columnSubAgentSalesCommTax As Global.System.Data.DataColumn
        
        Private columnAgencySharingRate As Global.System.Data.DataColumn
        
        Private columnOverrideRate As Global.System.Data.DataColumn
        
        Private columnOverrideBasis As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        Private columnOverrideCommTax As Global.System.Data.DataColumn
        
        Private columnPaymentID As Global.System.Data.DataColumn
        
        Private columnPaymentFlag As Global.System.Data.DataColumn
        
        Private columnEntryFlag As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless constructor names the table and builds its columns between
            ' BeginInit and EndInit, so the table is not fully initialized until EndInit has run.
            MyBase.New
            Me.TableName = "_AgentOverrideHistory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; matching values are left alone, so this table keeps inheriting
            ' them from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared through their ToString names, so two culture objects with
            ' the same name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data, and
            ' InitVars then binds the column fields to those restored columns; without that call
            ' every Column property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property exposes the bound DataColumn for use in Select expressions,
        ''' sorting, DataView filters or indexing a row by column. Each one returns whatever the
        ''' field holds, which is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOverrideID
            End Get
        End Property
        
        ''' <summary>
        ''' This table names the column CloseDate, with a capital C, while the detail table uses
        ''' closeDate; code that looks up columns by name must use the exact spelling for each
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        ''' <summary>
        ''' The property and column are spelled qAgentcode, with a lowercase c, which differs from
        ''' qAgentCode in the detail table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentcode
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
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgentRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
            End Get
        End Property
        
        ''' <summary>
        ''' TaxRate is held as a separate column next to the commission amounts and their tax
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        ''' <summary>
        ''' TotalSalesComm is paired with the TotalSalesCommTax field, which holds the matching tax
        ''' amount in its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesComm
            End Get
        End Property
        
    End Class

End Class
End Namespace
