' Defines strongly typed ADO.NET tables nested inside the DsProAgyBo DataSet: one holds agent
' payment transactions keyed by qTranID, the other holds override payment detail rows with their
' sales, commission, tax and rate columns. A table is built by its public constructor, which sets
' the table name and runs InitClass between BeginInit and EndInit to create the columns and
' constraints. Clones and deserialized tables already have their columns, so InitVars binds the
' private column fields to them by name. Typed Add, Find, New and Remove members wrap the Rows
' collection, and the OnRow overrides pass each base row event on to a typed event.
' GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet schema to the
' caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvGetAgentPaymentTrnDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvGetAgentPaymentTrnDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has handled the deletion, and only
            ''' when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvGetAgentPaymentTrnDataRowDeleted As pvGetAgentPaymentTrnDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made by this table, normally through
            ''' NewpvGetAgentPaymentTrnDataRow. Rows.Add rejects a row that belongs to another table
            ''' or is already in a collection, and it fails if the row breaks the qTranID key or
            ''' leaves a non-nullable column empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvGetAgentPaymentTrnDataRow(ByVal row As pvGetAgentPaymentTrnDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one value per column and adds it, then returns the row so the
            ''' caller can read values the table may have normalised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvGetAgentPaymentTrnDataRow(ByVal qTranID As String, ByVal qProcessDate As Date, ByVal qAgentCode As String, ByVal CloseDate As Date, ByVal Amount As Decimal, ByVal Tax As Decimal, ByVal TaxRate As Double, ByVal NetAmount As Decimal, ByVal PaymentDate As Date, ByVal ReversalDate As Date, ByVal PaymentRef As String, ByVal VoucherNo As String, ByVal Currency As String, ByVal CoBankAccount As String, ByVal qBankAccount As String, ByVal ReversalFlag As Short, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal AgentName As String) As pvGetAgentPaymentTrnDataRow
                ' NewRow calls NewRowFromBuilder below, so the result really is a
                ' pvGetAgentPaymentTrnDataRow and this cast does not fail.
                Dim rowpvGetAgentPaymentTrnDataRow As pvGetAgentPaymentTrnDataRow = CType(Me.NewRow,pvGetAgentPaymentTrnDataRow)
                ' The array is positional, and its order must match the order in which InitClass
                ' adds the columns. For example, qTranID is at index 0, ReversalFlag at index 15
                ' and AgentName at index 18, giving 19 values. If a column is inserted in
                ' InitClass without also being inserted here, every later value shifts into the
                ' wrong column or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qTranID, qProcessDate, qAgentCode, CloseDate, Amount, Tax, TaxRate, NetAmount, PaymentDate, ReversalDate, PaymentRef, VoucherNo, Currency, CoBankAccount, qBankAccount, ReversalFlag, KeyInBy, KeyInDate, AgentName}
                ' ItemArray converts each value to its column's type while the row is still
                ' detached, so a value that cannot convert, such as text into a Date column, fails
                ' here before anything is added.
                rowpvGetAgentPaymentTrnDataRow.ItemArray = columnValuesArray
                ' The unique key on qTranID is checked only now. A second row with an existing
                ' qTranID raises a ConstraintException and is not added, so the row returned on
                ' the next line is reached only on success.
                Me.Rows.Add(rowpvGetAgentPaymentTrnDataRow)
                Return rowpvGetAgentPaymentTrnDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As String) As pvGetAgentPaymentTrnDataRow
                ' Rows.Find searches the primary key, which is qTranID because Constraint1 in
                ' InitClass is created as a primary key. The method returns Nothing when no row
                ' has that key, so callers must test for Nothing before using the result.
                Return CType(Me.Rows.Find(New Object() {qTranID}),pvGetAgentPaymentTrnDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance and copies the schema
                ' but not the rows. At that point the clone's typed column fields are still empty.
                Dim cln As pvGetAgentPaymentTrnDataDataTable = CType(MyBase.Clone,pvGetAgentPaymentTrnDataDataTable)
                ' Without this call, every Column property on the clone would return Nothing even
                ' though its Columns collection is complete.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base DataTable whenever it must make another table of the same type,
                ' as in Clone, so the copy stays typed instead of becoming a plain DataTable.
                Return New pvGetAgentPaymentTrnDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnqProcessDate = MyBase.Columns("qProcessDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnTax = MyBase.Columns("Tax")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnNetAmount = MyBase.Columns("NetAmount")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnReversalDate = MyBase.Columns("ReversalDate")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnCoBankAccount = MyBase.Columns("CoBankAccount")
                Me.columnqBankAccount = MyBase.Columns("qBankAccount")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnAgentName = MyBase.Columns("AgentName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the 19 columns in a fixed order. AddpvGetAgentPaymentTrnDataRow relies
                ' on that order for its positional value array, and XML serialization writes
                ' elements in the same order.
                Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnqProcessDate = New Global.System.Data.DataColumn("qProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProcessDate)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTax)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmount)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReversalDate = New Global.System.Data.DataColumn("ReversalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalDate)
                Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnCoBankAccount = New Global.System.Data.DataColumn("CoBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoBankAccount)
                Me.columnqBankAccount = New Global.System.Data.DataColumn("qBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccount)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                ' Passing True as the last argument makes qTranID the table's PrimaryKey as well
                ' as unique. Rows.Find and therefore FindByqTranID depend on this.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTranID}, true))
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.Unique = true
                ' With a MaxLength of 19, a qTranID string of 20 characters is rejected when it is
                ' assigned to the row, which matches the column width this table models.
                Me.columnqTranID.MaxLength = 19
                Me.columnqProcessDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnCloseDate.AllowDBNull = false
                Me.columnAmount.AllowDBNull = false
                Me.columnTax.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnNetAmount.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                ' ReversalDate is required like every other date here. A row for a transaction
                ' that was never reversed still has to carry some date in this column when it is
                ' added.
                Me.columnReversalDate.AllowDBNull = false
                Me.columnPaymentRef.AllowDBNull = false
                Me.columnPaymentRef.MaxLength = 50
                Me.columnVoucherNo.AllowDBNull = false
                Me.columnVoucherNo.MaxLength = 20
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                Me.columnCoBankAccount.AllowDBNull = false
                Me.columnCoBankAccount.MaxLength = 50
                Me.columnqBankAccount.AllowDBNull = false
                Me.columnqBankAccount.MaxLength = 20
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                ' AgentName is the only column in this table that does not set AllowDBNull to
                ' False, so it is the only value that may be DBNull. It is still limited to 150
                ' characters.
                Me.columnAgentName.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvGetAgentPaymentTrnDataRow() As pvGetAgentPaymentTrnDataRow
                ' Returns a detached row that has this table's schema but is not yet part of Rows.
                ' It is only saved to the table once it is passed to
                ' AddpvGetAgentPaymentTrnDataRow.
                Return CType(Me.NewRow,pvGetAgentPaymentTrnDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override is the hook that makes NewRow, ImportRow and loading from data
                ' create typed rows instead of plain DataRow objects.
                Return New pvGetAgentPaymentTrnDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class this table produces, so that rows made
                ' internally, such as row arrays, use the typed class.
                Return GetType(pvGetAgentPaymentTrnDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so that handlers on the untyped RowChanged event run
                ' before the typed event below.
                MyBase.OnRowChanged(e)
                ' pvGetAgentPaymentTrnDataRowChangedEvent is the hidden delegate field that Visual
                ' Basic creates for the event. Checking it skips building the typed event
                ' arguments when nobody is listening.
                If (Not (Me.pvGetAgentPaymentTrnDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvGetAgentPaymentTrnDataRowChanged(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The untyped RowChanging handlers run first. The typed event then receives the
                ' same row and action, cast to the typed row class.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvGetAgentPaymentTrnDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvGetAgentPaymentTrnDataRowChanging(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row's state is Deleted, so handlers of the typed
                ' Deleted event can see the row but cannot read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvGetAgentPaymentTrnDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvGetAgentPaymentTrnDataRowDeleted(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the deletion is applied, which lets handlers of the typed
                ' Deleting event still read the row's values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvGetAgentPaymentTrnDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvGetAgentPaymentTrnDataRowDeleting(Me, New pvGetAgentPaymentTrnDataRowChangeEvent(CType(e.Row,pvGetAgentPaymentTrnDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvGetAgentPaymentTrnDataRow(ByVal row As pvGetAgentPaymentTrnDataRow)
                ' Rows.Remove deletes the row and drops it from the collection at once, so no
                ' deleted row is left behind for a later update to send to a data source. Calling
                ' Delete on the row instead keeps it, marked as Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. It has a
                ' sequence of two wildcards, one for inline XML Schema content and one for DataSet
                ' diffgram content, plus fixed attributes naming the DataSet namespace and this
                ' table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProAgyBo is created only to read its Namespace and its serializable
                ' schema. No data from the caller's DataSet is involved.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' With MinOccurs 0 and MaxOccurs at Decimal.MaxValue, the inline schema element
                ' may be absent or repeated without any practical limit. Lax processing validates
                ' it only where a matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, because the MinOccurs of 1 has no
                ' MaxOccurs override and the wildcard's MaxOccurs therefore stays at its default
                ' of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value has to match the class name exactly, because the reading side
                ' uses it to pick the table type.
                attribute2.FixedValue = "pvGetAgentPaymentTrnDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what the table's complex type points into. It is either
                ' found already in the set or added to it below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This check only runs when the set already holds a schema with the same target
                ' namespace. Each such schema is then compared byte for byte against this one, so
                ' that an identical copy is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, outside the loop, so every candidate
                        ' schema is compared against the same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that the bytes of the
                            ' previous schema never remain in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte loop runs only for candidates of equal length. For example, a
                            ' 4000-byte candidate is skipped at once when this schema is 4001
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the first
                                ' byte that differs, or when s1 is used up. The loop body is empty
                                ' because the whole comparison is done in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 reached its end, every byte matched. The schema is already
                                ' in the set, so the type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both memory
                        ' streams are closed whether or not a match was found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the set held no schema with this target namespace, or when
                ' none of those schemas matched byte for byte. The DataSet schema is added so the
                ' returned type can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetAgentOvrPaymentDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetAgentOvrPaymentDetailsRow)
            
            ''' <summary>
            ''' Each private field holds one DataColumn of the override payment table. The matching
            ''' read-only Column property returns it, and the field stays Nothing until it is
            ''' assigned.
            ''' </summary>
            Private columnqOverrideID As Global.System.Data.DataColumn
            
            Private columnCloseDate As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnAgentName As Global.System.Data.DataColumn
            
            Private columnqSubAgentcode As Global.System.Data.DataColumn
            
            Private columnSubAgentName As Global.System.Data.DataColumn
            
            Private columnqCommAssetClass As Global.System.Data.DataColumn
            
            Private columnAccountCAT As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnCovenantCode As Global.System.Data.DataColumn
            
            Private columnSubAgentSales As Global.System.Data.DataColumn
            
            Private columnTotalSalesComm As Global.System.Data.DataColumn
            
            Private columnTotalSalesCommTax As Global.System.Data.DataColumn
            
            Private columnTotalSalesCommIncTax As Global.System.Data.DataColumn
            
            Private columnSubAgentSalesComm As Global.System.Data.DataColumn
            
            Private columnSubAgentSalesCommTax As Global.System.Data.DataColumn
            
            Private columnSubAgentSalesCommIncTax As Global.System.Data.DataColumn
            
            Private columnAgencySharingRate As Global.System.Data.DataColumn
            
            Private columnOverrideRate As Global.System.Data.DataColumn
            
            Private columnOverrideComm As Global.System.Data.DataColumn
            
            Private columnOverrideCommTax As Global.System.Data.DataColumn
            
            Private columnOverrideCommIncTax As Global.System.Data.DataColumn
            
            Private columnPaymentID As Global.System.Data.DataColumn
            
            Private columnPaymentFlag As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnCommAssetClassDesc As Global.System.Data.DataColumn
            
            Private columnExternalFlag As Global.System.Data.DataColumn
            
            Private columnReferenceNo As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnUploadFileName As Global.System.Data.DataColumn
            
            Private columnCommIncTax As Global.System.Data.DataColumn
            
            Private columnNetAgentRate As Global.System.Data.DataColumn
            
            Private columnBusinessType As Global.System.Data.DataColumn
            
            Private columnDebitBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaidStatus As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetAgentOvrPaymentDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet. Otherwise the new table keeps inheriting these values
                ' from whichever DataSet it joins later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, a table set to en-US
                ' inside a DataSet set to en-GB gets en-US here, while two identical names leave
                ' the new table's Locale as it is.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are
                ' table-level values and are not inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the bound column object rather than a row value. It can be used with
                    ' Select expressions, sorting or Rows.Find setups without looking the column
                    ' up by name.
                    Return Me.columnqOverrideID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSubAgentcode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentSales and the commission, tax and rate columns that follow are exposed only
            ''' as column objects here. Their types and nullability come from the table's column
            ''' setup and not from these properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSales
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSalesComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSalesCommTax
                End Get
            End Property
            
            ''' <summary>
            ''' Like every Column property in this table, this returns Nothing if read on a table
            ''' whose fields have not been bound to its columns yet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommIncTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSalesCommIncTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesCommTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommIncTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesCommIncTax
                End Get
            End Property
            
            ''' <summary>
            ''' AgencySharingRate, OverrideRate and OverrideComm are read through these column
            ''' objects by code that filters or computes on the override figures. The properties
            ''' only expose the columns and perform no calculation themselves.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgencySharingRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgencySharingRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideRate
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last Column property in this part of the class. Each property returns
            ''' its field unchanged, so it reflects whichever DataColumn the field currently holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideComm
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
