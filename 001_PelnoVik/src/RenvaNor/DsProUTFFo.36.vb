' Defines two strongly typed tables nested in the DsProUTFFo DataSet: a commission and charges
' rate table with fifteen decimal, double and string columns, and a daily income with fund name
' table. Each table builds its columns in InitClass and keeps them in fields. InitVars re-reads
' those fields by column name after Clone or deserialization, so the typed accessors keep working
' on copies. Rows are created through NewRow, which the NewRowFromBuilder override turns into
' typed rows. The base row events are forwarded as typed events, and GetTypedTableSchema supplies
' the XML schema for serialization, adding the DataSet schema to the set unless an identical one
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class sp_GetCommisionChargesRateDataTable
        Inherits TypedTableBase(Of sp_GetCommisionChargesRateRow)
        
        ''' <summary>
        ''' Returns the column object cached in columnCommTax, which is the same instance InitClass
        ''' added or InitVars found by name, so it is only set once one of those has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommTaxColumn() As DataColumn
            Get
                Return Me.columnCommTax
            End Get
        End Property
        
        ''' <summary>
        ''' Forwards to Rows.Count, so rows whose state is Deleted but not yet removed are still
        ''' counted; Browsable(false) hides it from designer property grids.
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
        ''' The cast cannot fail for rows created by this table, because NewRowFromBuilder only ever
        ''' produces sp_GetCommisionChargesRateRow instances; an index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetCommisionChargesRateRow
            Get
                Return CType(Me.Rows(index),sp_GetCommisionChargesRateRow)
            End Get
        End Property
        
        
        
        
        
        ''' <summary>
        ''' Takes a row already made by Newsp_GetCommisionChargesRateRow; the row collection throws
        ''' if the row belongs to another table or is already in this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetCommisionChargesRateRow(ByVal row As sp_GetCommisionChargesRateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; the parameter order must match the column order set
        ''' up in InitClass, because ItemArray assigns values by position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetCommisionChargesRateRow(ByVal UpfrontAmount As Decimal, ByVal UpfrontRate As Double, ByVal CommAmount As Decimal, ByVal CommRate As Double, ByVal ChargeCode As String, ByVal CpgUpfrontAmt As Decimal, ByVal CpfUpfrontRate As Double, ByVal CpgCommAmt As Decimal, ByVal CpgCommRate As Double, ByVal RedeemRate As Double, ByVal RedeemFeeAmt As Decimal, ByVal SwitchFee As Decimal, ByVal sErrMsg As String, ByVal UpfrontTax As Decimal, ByVal CommTax As Decimal) As sp_GetCommisionChargesRateRow
            Dim rowsp_GetCommisionChargesRateRow As sp_GetCommisionChargesRateRow = CType(Me.NewRow,sp_GetCommisionChargesRateRow)
            ' Position matters: index 4 lands in ChargeCode and index 12 in sErrMsg, so swapping
            ' two arguments of the same type would silently store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {UpfrontAmount, UpfrontRate, CommAmount, CommRate, ChargeCode, CpgUpfrontAmt, CpfUpfrontRate, CpgCommAmt, CpgCommRate, RedeemRate, RedeemFeeAmt, SwitchFee, sErrMsg, UpfrontTax, CommTax}
            ' Values are converted to each column's type on assignment; a ChargeCode longer than 5
            ' characters or an sErrMsg over 250 fails here because of the MaxLength set in
            ' InitClass.
            rowsp_GetCommisionChargesRateRow.ItemArray = columnValuesArray
            ' The row is added only after every value is set, so the RowChanging and RowChanged
            ' handlers see a complete row rather than defaults.
            Me.Rows.Add(rowsp_GetCommisionChargesRateRow)
            Return rowsp_GetCommisionChargesRateRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance but leaves
            ' its column fields empty, so InitVars rebinds them; without it the typed column
            ' properties on the clone would return Nothing.
            Dim cln As sp_GetCommisionChargesRateDataTable = CType(MyBase.Clone,sp_GetCommisionChargesRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Makes base Clone and Copy produce this typed table instead of a plain DataTable.
            Return New sp_GetCommisionChargesRateDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUpfrontAmount = MyBase.Columns("UpfrontAmount")
            Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
            Me.columnCommAmount = MyBase.Columns("CommAmount")
            Me.columnCommRate = MyBase.Columns("CommRate")
            Me.columnChargeCode = MyBase.Columns("ChargeCode")
            Me.columnCpgUpfrontAmt = MyBase.Columns("CpgUpfrontAmt")
            Me.columnCpfUpfrontRate = MyBase.Columns("CpfUpfrontRate")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnCpgCommRate = MyBase.Columns("CpgCommRate")
            Me.columnRedeemRate = MyBase.Columns("RedeemRate")
            Me.columnRedeemFeeAmt = MyBase.Columns("RedeemFeeAmt")
            Me.columnSwitchFee = MyBase.Columns("SwitchFee")
            Me.columnsErrMsg = MyBase.Columns("sErrMsg")
            Me.columnUpfrontTax = MyBase.Columns("UpfrontTax")
            Me.columnCommTax = MyBase.Columns("CommTax")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column gets a fixed data type and MappingType.Element, so XML output writes it
            ' as a child element; the Add order fixes the ordinals that the ItemArray overload
            ' depends on.
            Me.columnUpfrontAmount = New DataColumn("UpfrontAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontAmount)
            Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnCommAmount = New DataColumn("CommAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAmount)
            Me.columnCommRate = New DataColumn("CommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommRate)
            Me.columnChargeCode = New DataColumn("ChargeCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeCode)
            Me.columnCpgUpfrontAmt = New DataColumn("CpgUpfrontAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpfrontAmt)
            Me.columnCpfUpfrontRate = New DataColumn("CpfUpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpfUpfrontRate)
            Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnCpgCommRate = New DataColumn("CpgCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommRate)
            Me.columnRedeemRate = New DataColumn("RedeemRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemRate)
            Me.columnRedeemFeeAmt = New DataColumn("RedeemFeeAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemFeeAmt)
            Me.columnSwitchFee = New DataColumn("SwitchFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFee)
            Me.columnsErrMsg = New DataColumn("sErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsErrMsg)
            Me.columnUpfrontTax = New DataColumn("UpfrontTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontTax)
            Me.columnCommTax = New DataColumn("CommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommTax)
            ' Length limits apply only to the two string columns: ChargeCode holds at most 5
            ' characters and sErrMsg at most 250.
            Me.columnChargeCode.MaxLength = 5
            Me.columnsErrMsg.MaxLength = 250
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetCommisionChargesRateRow() As sp_GetCommisionChargesRateRow
            ' Returns a detached row filled with column defaults; it is not part of the table
            ' until passed to Addsp_GetCommisionChargesRateRow.
            Return CType(Me.NewRow,sp_GetCommisionChargesRateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow calls this hook, which is what makes every row in the table the
            ' typed row class.
            Return New sp_GetCommisionChargesRateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to expect when it creates row arrays.
            Return GetType(sp_GetCommisionChargesRateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event fires with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetCommisionChargesRateRowChanged(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same forwarding for RowChanging; an exception thrown by a subscriber of either event
            ' cancels the pending change.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetCommisionChargesRateRowChanging(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fired after a row is marked Deleted; its current values can no longer be read, only
            ' its original ones.
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_GetCommisionChargesRateRowDeleted(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fired before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_GetCommisionChargesRateRowDeleting(Me, New sp_GetCommisionChargesRateRowChangeEvent(CType(e.Row,sp_GetCommisionChargesRateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetCommisionChargesRateRow(ByVal row As sp_GetCommisionChargesRateRow)
            ' Removes the row from the collection at once instead of marking it Deleted, so a
            ' later adapter update does not see it as a row to delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider for XML serialization; the returned type describes the table as open
            ' content plus the DataSet schema, which is added to xs as a side effect.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' Allows any XSD schema content, zero or more times, validated laxly.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one diffgram element, also validated laxly.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the DataSet namespace and this table's type name so readers
            ' can identify the table.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetCommisionChargesRateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added only when xs has no byte-identical schema under the same
            ' target namespace, so calling this for several tables does not register duplicates.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The second stream is cleared and reused for each candidate schema, so s2
                        ' always holds only the current schema's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be equal, so the byte loop runs only
                        ' on same-length candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Stops at the first differing byte; for example, if two 500-byte
                            ' schemas differ at byte 10, the position stays short of the length
                            ' and the candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            ' Reaching the end means every byte matched, so the existing schema is
                            ' reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
        Inherits TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
        
        ''' <summary>
        ''' Sets the table name, then builds the columns between BeginInit and EndInit so column
        ''' setup is treated as one initialisation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tmpUTFDailyIncomeWithFundName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source table overrides its DataSet's
            ' setting; otherwise this table keeps inheriting from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two cultures with the same name count as equal and
            ' nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, unlike the three inherited
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties below, returns the cached field set by InitClass or
        ''' InitVars, so it gives Nothing on an instance where neither has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDistTrnIDColumn() As DataColumn
            Get
                Return Me.columnqDistTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFIDEventIDColumn() As DataColumn
            Get
                Return Me.columnqFIDEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExDateColumn() As DataColumn
            Get
                Return Me.columnExDate
            End Get
        End Property
        
        ''' <summary>
        ''' This and the qFundCode column follow the same pattern; code that looks columns up by
        ''' name must use the exact names, with their lowercase q prefix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' The Units, distribution, equalization, taxable income and local taxation accessors below
        ''' return the same column objects the table holds, so changing their properties changes the
        ''' table's schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDistributionColumn() As DataColumn
            Get
                Return Me.columnTotalDistribution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividendEqualizationColumn() As DataColumn
            Get
                Return Me.columnDividendEqualization
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableIncomeColumn() As DataColumn
            Get
                Return Me.columnTaxableIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxationColumn() As DataColumn
            Get
                Return Me.columnLocalTaxation
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
