' Holds two typed DataTable classes of the DsProEqtBo DataSet: TELVORALocalDivReceivedDataTable,
' whose 32 columns are keyed by a unique, non-null Receipt string, and
' TELVORALocalDivClaimDataTable, with its own column fields, constructors, column properties and
' row events. Rows are made through NewRow, which the base class routes to NewRowFromBuilder so
' each row comes back as the typed row class, and they are filled through ItemArray in the column
' order InitClass sets. InitClass creates the column fields when a table is built new, and
' InitVars re-binds them by name after Clone or deserialization, so the two must use the same
' column names. Row change and delete notifications from DataTable are passed on as typed events,
' but only when a handler is attached. GetTypedTableSchema gives XML serialization a schema type
' for the table, and it adds the DataSet's schema to the caller's set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_UnitPricing
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class TELVORALocalDivReceivedDataTable
        Inherits TypedTableBase(Of TELVORALocalDivReceivedRow)
        
        ''' <summary>
        ''' Builds one complete row from 32 positional arguments. NewRow gives a detached typed row,
        ''' ItemArray fills every column in one step by position, and Rows.Add puts the row into the
        ''' table. Argument k lands in column k, so Receipt goes to column 0 and OSAmt to column 31.
        ''' A string longer than its column's MaxLength is rejected while the values are assigned,
        ''' for example a 20-character Receipt against the limit of 19. A Receipt already held by
        ''' another row is rejected by the unique constraint when the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTELVORALocalDivReceivedRow( _
                    ByVal Receipt As String,  _
                    ByVal Branch As String,  _
                    ByVal TrnDate As Date,  _
                    ByVal NomsType As String,  _
                    ByVal Counter As String,  _
                    ByVal RBankCode As String,  _
                    ByVal RBankBranch As String,  _
                    ByVal RChqNo As String,  _
                    ByVal RChqDate As Date,  _
                    ByVal RChqType As String,  _
                    ByVal RTerritory As String,  _
                    ByVal BankChrg As Decimal,  _
                    ByVal NomsChrg As Decimal,  _
                    ByVal OSNomsChrg As Decimal,  _
                    ByVal RegRefNo As String,  _
                    ByVal PaytDate As Date,  _
                    ByVal DivNo As Integer,  _
                    ByVal DivType As Integer,  _
                    ByVal ParValue As Decimal,  _
                    ByVal DivRate As Double,  _
                    ByVal TaxRate As Double,  _
                    ByVal TaxAmt As Decimal,  _
                    ByVal TaxExempt As Double,  _
                    ByVal Cent As Integer,  _
                    ByVal Qty As Decimal,  _
                    ByVal OSQty As Integer,  _
                    ByVal GrossAmt As Decimal,  _
                    ByVal Amount As Decimal,  _
                    ByVal Currency As String,  _
                    ByVal CurrRate As Double,  _
                    ByVal NetAmt As Decimal,  _
                    ByVal OSAmt As Integer) As TELVORALocalDivReceivedRow
            ' The cast is valid only because NewRowFromBuilder below creates a
            ' TELVORALocalDivReceivedRow. If that override returned a plain DataRow, this line
            ' would throw InvalidCastException.
            Dim rowTELVORALocalDivReceivedRow As TELVORALocalDivReceivedRow = CType(Me.NewRow,TELVORALocalDivReceivedRow)
            ' The element order must match the column order built in InitClass. Two arguments of
            ' the same type swapped here would not raise an error; they would store values in the
            ' wrong columns without notice.
            Dim columnValuesArray() As Object = New Object() {Receipt, Branch, TrnDate, NomsType, Counter, RBankCode, RBankBranch, RChqNo, RChqDate, RChqType, RTerritory, BankChrg, NomsChrg, OSNomsChrg, RegRefNo, PaytDate, DivNo, DivType, ParValue, DivRate, TaxRate, TaxAmt, TaxExempt, Cent, Qty, OSQty, GrossAmt, Amount, Currency, CurrRate, NetAmt, OSAmt}
            ' If any value is refused here, the exception is thrown before Rows.Add runs, so the
            ' table is left unchanged and the row stays detached.
            rowTELVORALocalDivReceivedRow.ItemArray = columnValuesArray
            ' Adding the row checks the Receipt key and the non-null columns, and it fires the
            ' RowChanging and RowChanged notifications that the OnRowChanging and OnRowChanged
            ' overrides below turn into typed events.
            Me.Rows.Add(rowTELVORALocalDivReceivedRow)
            Return rowTELVORALocalDivReceivedRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by its primary key. The key exists only because InitClass adds
        ''' Constraint1 on Receipt with the primary-key flag set, and that is what lets Rows.Find
        ''' take a single-element key array. It returns Nothing when no row has the given Receipt.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivReceivedRow
            Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivReceivedRow)
        End Function
        
        ''' <summary>
        ''' Makes a schema-only copy with no rows. The base Clone builds the new table through
        ''' CreateInstance, so the result can be cast back to this typed class. InitVars then points
        ''' the column fields at the columns the copy actually holds, found by name. Without that
        ''' step, the copy's typed column fields would not refer to its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TELVORALocalDivReceivedDataTable = CType(MyBase.Clone,TELVORALocalDivReceivedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the instance that the base DataTable copy logic fills. Because of this
        ''' override, copies of this table keep the typed class instead of falling back to a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TELVORALocalDivReceivedDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each column field by looking its name up in the Columns collection. A name that
        ''' is not present makes its field Nothing, so renaming a column in InitClass without
        ''' changing the matching string here leaves that field unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReceipt = MyBase.Columns("Receipt")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnTrnDate = MyBase.Columns("TrnDate")
            Me.columnNomsType = MyBase.Columns("NomsType")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnRBankCode = MyBase.Columns("RBankCode")
            Me.columnRBankBranch = MyBase.Columns("RBankBranch")
            Me.columnRChqNo = MyBase.Columns("RChqNo")
            Me.columnRChqDate = MyBase.Columns("RChqDate")
            Me.columnRChqType = MyBase.Columns("RChqType")
            Me.columnRTerritory = MyBase.Columns("RTerritory")
            Me.columnBankChrg = MyBase.Columns("BankChrg")
            Me.columnNomsChrg = MyBase.Columns("NomsChrg")
            Me.columnOSNomsChrg = MyBase.Columns("OSNomsChrg")
            Me.columnRegRefNo = MyBase.Columns("RegRefNo")
            Me.columnPaytDate = MyBase.Columns("PaytDate")
            Me.columnDivNo = MyBase.Columns("DivNo")
            Me.columnDivType = MyBase.Columns("DivType")
            Me.columnParValue = MyBase.Columns("ParValue")
            Me.columnDivRate = MyBase.Columns("DivRate")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxAmt = MyBase.Columns("TaxAmt")
            Me.columnTaxExempt = MyBase.Columns("TaxExempt")
            Me.columnCent = MyBase.Columns("Cent")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnOSQty = MyBase.Columns("OSQty")
            Me.columnGrossAmt = MyBase.Columns("GrossAmt")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnCurrRate = MyBase.Columns("CurrRate")
            Me.columnNetAmt = MyBase.Columns("NetAmt")
            Me.columnOSAmt = MyBase.Columns("OSAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes the positions used by the
            ' value array in AddTELVORALocalDivReceivedRow. Adding, removing or moving a column
            ' here means changing that array too.
            Me.columnReceipt = New DataColumn("Receipt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnBranch = New DataColumn("Branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnTrnDate = New DataColumn("TrnDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDate)
            Me.columnNomsType = New DataColumn("NomsType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsType)
            Me.columnCounter = New DataColumn("Counter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnRBankCode = New DataColumn("RBankCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBankCode)
            Me.columnRBankBranch = New DataColumn("RBankBranch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBankBranch)
            Me.columnRChqNo = New DataColumn("RChqNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqNo)
            Me.columnRChqDate = New DataColumn("RChqDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqDate)
            Me.columnRChqType = New DataColumn("RChqType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRChqType)
            Me.columnRTerritory = New DataColumn("RTerritory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTerritory)
            Me.columnBankChrg = New DataColumn("BankChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChrg)
            Me.columnNomsChrg = New DataColumn("NomsChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomsChrg)
            Me.columnOSNomsChrg = New DataColumn("OSNomsChrg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNomsChrg)
            Me.columnRegRefNo = New DataColumn("RegRefNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegRefNo)
            Me.columnPaytDate = New DataColumn("PaytDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytDate)
            Me.columnDivNo = New DataColumn("DivNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivNo)
            Me.columnDivType = New DataColumn("DivType", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivType)
            Me.columnParValue = New DataColumn("ParValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParValue)
            Me.columnDivRate = New DataColumn("DivRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxAmt = New DataColumn("TaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmt)
            Me.columnTaxExempt = New DataColumn("TaxExempt", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExempt)
            Me.columnCent = New DataColumn("Cent", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCent)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnOSQty = New DataColumn("OSQty", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSQty)
            Me.columnGrossAmt = New DataColumn("GrossAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmt)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCurrRate = New DataColumn("CurrRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrRate)
            Me.columnNetAmt = New DataColumn("NetAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmt)
            Me.columnOSAmt = New DataColumn("OSAmt", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSAmt)
            ' Setting the primary-key flag on this constraint makes Receipt the table's primary
            ' key, which Rows.Find in FindByReceipt needs; without the key, Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnReceipt}, true))
            ' Receipt must be present and at most 19 characters long. A row lacking it cannot be
            ' added to the table.
            Me.columnReceipt.AllowDBNull = false
            Me.columnReceipt.Unique = true
            Me.columnReceipt.MaxLength = 19
            Me.columnBranch.MaxLength = 20
            ' The columns marked AllowDBNull false here and below are TrnDate, Counter, RChqDate,
            ' PaytDate, TaxAmt, Qty, GrossAmt, Amount, Currency, CurrRate and NetAmt, along with
            ' Receipt. A row whose value in any of these is DBNull is refused with
            ' NoNullAllowedException when it is added.
            Me.columnTrnDate.AllowDBNull = false
            ' Columns marked ReadOnly, starting with this one, reject a change to their value once
            ' the row belongs to the table, and throw ReadOnlyException when that is tried.
            Me.columnNomsType.ReadOnly = true
            Me.columnNomsType.MaxLength = 4
            Me.columnCounter.AllowDBNull = false
            Me.columnCounter.MaxLength = 50
            Me.columnRBankCode.ReadOnly = true
            Me.columnRBankCode.MaxLength = 2
            Me.columnRBankBranch.ReadOnly = true
            Me.columnRBankBranch.MaxLength = 4
            Me.columnRChqNo.ReadOnly = true
            Me.columnRChqNo.MaxLength = 6
            Me.columnRChqDate.AllowDBNull = false
            Me.columnRChqType.ReadOnly = true
            ' The widths set in this block are tight: RChqType and RegRefNo hold one character,
            ' RBankCode two, RTerritory and Currency three, and NomsType, RBankBranch and RChqNo
            ' four to six. A longer string is refused when it is assigned.
            Me.columnRChqType.MaxLength = 1
            Me.columnRTerritory.ReadOnly = true
            Me.columnRTerritory.MaxLength = 3
            Me.columnBankChrg.ReadOnly = true
            Me.columnNomsChrg.ReadOnly = true
            Me.columnOSNomsChrg.ReadOnly = true
            Me.columnRegRefNo.ReadOnly = true
            Me.columnRegRefNo.MaxLength = 1
            Me.columnPaytDate.AllowDBNull = false
            Me.columnDivNo.ReadOnly = true
            Me.columnDivType.ReadOnly = true
            Me.columnParValue.ReadOnly = true
            Me.columnDivRate.ReadOnly = true
            Me.columnTaxRate.ReadOnly = true
            Me.columnTaxAmt.AllowDBNull = false
            Me.columnCent.ReadOnly = true
            Me.columnQty.AllowDBNull = false
            Me.columnOSQty.ReadOnly = true
            Me.columnGrossAmt.AllowDBNull = false
            Me.columnAmount.AllowDBNull = false
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnCurrRate.AllowDBNull = false
            Me.columnNetAmt.AllowDBNull = false
            Me.columnOSAmt.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that is not yet counted in Rows. The caller fills it and
        ''' then adds it, and every non-null column must be set by that point or the add fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTELVORALocalDivReceivedRow() As TELVORALocalDivReceivedRow
            Return CType(Me.NewRow,TELVORALocalDivReceivedRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this hook for every new row, including rows created by NewRow and
        ''' rows loaded from data. It is the single place that decides the class of this table's
        ''' rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TELVORALocalDivReceivedRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class to use when it builds typed row arrays for this
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TELVORALocalDivReceivedRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first, so the untyped RowChanged event fires before the typed
        ''' one. The typed event and its argument object are created only when a handler is
        ''' attached. Casting e.Row is valid because every row in this table comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TELVORALocalDivReceivedRowChangedEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowChanged(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed. An exception thrown by a handler of either the
        ''' untyped or the typed event is passed back to the code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TELVORALocalDivReceivedRowChangingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowChanging(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is deleted. The row is then in the Deleted state, so a handler that
        ''' reads its current values gets DeletedRowInaccessibleException; only its original version
        ''' can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TELVORALocalDivReceivedRowDeletedEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowDeleted(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a deletion while the row's values can still be read. This is the point
        ''' where a handler can inspect what is about to be removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TELVORALocalDivReceivedRowDeletingEvent) Is Nothing) Then
                RaiseEvent TELVORALocalDivReceivedRowDeleting(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately rather than only marking it
        ''' Deleted. No deleted version is kept for later change tracking, so a data adapter update
        ''' will not see the removal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTELVORALocalDivReceivedRow(ByVal row As TELVORALocalDivReceivedRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named in the table's XmlSchemaProvider attribute, so XML serialization calls it to get
        ''' the type that describes this table. The type it builds is a sequence of any XML Schema
        ''' element, zero or more times, followed by at least one diffgram element, and it carries
        ''' fixed namespace and tableTypeName attributes. As a side effect, it makes sure the
        ''' DataSet schema appears in xs once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This new DataSet is used only to read its Namespace and its serializable schema. It
            ' is never returned.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value this API uses to mean unbounded, so any number of
            ' schema elements may precede the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value comes from the DataSet rather than from the table, so it
            ' changes together with the DataSet's Namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TELVORALocalDivReceivedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Checks only the schemas that share the DataSet schema's target namespace. If there
            ' are none, the method goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate is written
                    ' into s2, and SetLength(0) empties s2 first so that bytes left over from the
                    ' previous candidate never take part in the comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first avoids reading bytes when the sizes differ. When
                        ' they are equal, both positions are reset to 0 and the loop reads the two
                        ' streams in step until s1 ends or a pair of bytes differs.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A scan that stopped at the end of s1 counts as a match. The method
                            ' then returns without adding, so the same schema is not added to xs
                            ' twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none of them compared equal.
            ' The DataSet schema is then added, so the returned type's namespace attribute can be
            ' resolved against it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TELVORALocalDivClaimDataTable
        Inherits TypedTableBase(Of TELVORALocalDivClaimRow)
        
        ''' <summary>
        ''' These DataColumn fields back the typed column properties below. They are set when
        ''' InitClass builds the columns and re-bound by InitVars after deserialization. Until one
        ''' of those runs, each field is Nothing.
        ''' </summary>
        Private columnReceipt As DataColumn
        
        Private columnClient As DataColumn
        
        Private columnBranch As DataColumn
        
        Private columnSubDivNo As DataColumn
        
        Private columnCDSAcct As DataColumn
        
        Private columnQty As DataColumn
        
        Private columnGrossAmt As DataColumn
        
        Private columnOSStatus As DataColumn
        
        Private columnNomsChrg As DataColumn
        
        Private columnBankChrg As DataColumn
        
        Private columnHandChrg As DataColumn
        
        Private columnAmount As DataColumn
        
        Private columnVoucherNo As DataColumn
        
        Private columnLettRefNo As DataColumn
        
        Private columnCBankCode As DataColumn
        
        Private columnCBankBranch As DataColumn
        
        Private columnCChqNo As DataColumn
        
        Private columnCChqDate As DataColumn
        
        Private columnCTerritory As DataColumn
        
        Private columnCUnClaimChq As DataColumn
        
        Private columnBankStatDt As DataColumn
        
        Private columnNBankCode As DataColumn
        
        Private columnNBankBranch As DataColumn
        
        Private columnNChqNo As DataColumn
        
        Private columnNChqDate As DataColumn
        
        Private columnNTerritory As DataColumn
        
        Private columnNAmount As DataColumn
        
        Private columnRemark As DataColumn
        
        Private columnTaxPrinted As DataColumn
        
        Private columnPaytPrinted As DataColumn
        
        Private columnLettPrinted As DataColumn
        
        Private columnDivVoucher As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named TELVORALocalDivClaim. The table name is set before the
        ''' columns are built, and the column and constraint setup runs between BeginInit and
        ''' EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TELVORALocalDivClaim"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table; this constructor builds no columns
        ''' and binds no column fields. CaseSensitive, Locale and Namespace are copied only when the
        ''' source table's value differs from its DataSet's, so in the usual case they keep
        ''' following the DataSet this table later joins. The source table must belong to a DataSet,
        ''' because table.DataSet is read without a Nothing check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. A source table using en-US inside a
            ' DataSet set to the invariant culture therefore gets en-US copied over.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table from serialized data. The base constructor restores the columns, and
        ''' InitVars then binds the column fields to them by name. Without that call, every column
        ''' property would return Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties, this returns the bound field directly. It is Nothing
        ''' on a table made through the DataTable-copying constructor until the fields are bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReceiptColumn() As DataColumn
            Get
                Return Me.columnReceipt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientColumn() As DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BranchColumn() As DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubDivNoColumn() As DataColumn
            Get
                Return Me.columnSubDivNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CDSAcctColumn() As DataColumn
            Get
                Return Me.columnCDSAcct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GrossAmtColumn() As DataColumn
            Get
                Return Me.columnGrossAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OSStatusColumn() As DataColumn
            Get
                Return Me.columnOSStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomsChrgColumn() As DataColumn
            Get
                Return Me.columnNomsChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankChrgColumn() As DataColumn
            Get
                Return Me.columnBankChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HandChrgColumn() As DataColumn
            Get
                Return Me.columnHandChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LettRefNoColumn() As DataColumn
            Get
                Return Me.columnLettRefNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CBankCodeColumn() As DataColumn
            Get
                Return Me.columnCBankCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CBankBranchColumn() As DataColumn
            Get
                Return Me.columnCBankBranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CChqNoColumn() As DataColumn
            Get
                Return Me.columnCChqNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CChqDateColumn() As DataColumn
            Get
                Return Me.columnCChqDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTerritoryColumn() As DataColumn
            Get
                Return Me.columnCTerritory
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CUnClaimChqColumn() As DataColumn
            Get
                Return Me.columnCUnClaimChq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankStatDtColumn() As DataColumn
            Get
                Return Me.columnBankStatDt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NBankCodeColumn() As DataColumn
            Get
                Return Me.columnNBankCode
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of DataTable's RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. They are declared with TELVORALocalDivClaimRowChangeEventHandler, so subscribers
        ''' work with this table's row class instead of a plain DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowChanging As TELVORALocalDivClaimRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowChanged As TELVORALocalDivClaimRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowDeleting As TELVORALocalDivClaimRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TELVORALocalDivClaimRowDeleted As TELVORALocalDivClaimRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
