' Holds part of the DsProEqtBo typed DataSet: the row, lookup, event and schema members of the
' received-dividend table, and the start of the dividend-claim table. InitClass builds each
' table's columns and constraints once, at construction. InitVars points the typed column fields
' at columns that already exist, after Clone or deserialization. Both must use the same column
' names. New rows come from NewRow, which NewRowFromBuilder turns into typed rows;
' AddTELVORALocalDivReceivedRow then fills them by column position, and FindByReceipt looks them
' up through the Receipt primary key. Base row events are re-raised as typed events, and
' GetTypedTableSchema supplies the XML schema used when the table is serialized.
Option Strict Off
Option Explicit On

Namespace RS_Transaction
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TELVORALocalDivReceivedDataTable
            Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivReceivedRow)
            
            ''' <summary>
            ''' Takes one argument per column, 32 in all, in the same order InitClass adds the
            ''' columns. Date, Decimal, Integer and Double parameters cannot carry DBNull, so a
            ''' Nothing argument for one of them is stored as that type's default value, for example
            ''' 0 or the minimum Date. A Nothing string leaves the column at its default, which is
            ''' DBNull here. For Receipt, Counter or Currency that makes the row fail the
            ''' AllowDBNull check when it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddTELVORALocalDivReceivedRow(ByVal Receipt As String, ByVal Branch As String, ByVal TrnDate As Date, ByVal NomsType As String, ByVal Counter As String, ByVal RBankCode As String, ByVal RBankBranch As String, ByVal RChqNo As String, ByVal RChqDate As Date, ByVal RChqType As String, ByVal RTerritory As String, ByVal BankChrg As Decimal, ByVal NomsChrg As Decimal, ByVal OSNomsChrg As Decimal, ByVal RegRefNo As String, ByVal PaytDate As Date, ByVal DivNo As Integer, ByVal DivType As Integer, ByVal ParValue As Decimal, ByVal DivRate As Double, ByVal TaxRate As Double, ByVal TaxAmt As Decimal, ByVal TaxExempt As Double, ByVal Cent As Integer, ByVal Qty As Decimal, ByVal OSQty As Integer, ByVal GrossAmt As Decimal, ByVal Amount As Decimal, ByVal Currency As String, ByVal CurrRate As Double, ByVal NetAmt As Decimal, ByVal OSAmt As Integer) As TELVORALocalDivReceivedRow
                ' NewRow goes through NewRowFromBuilder, so this cast always gets a
                ' TELVORALocalDivReceivedRow, and the row is still detached from the table.
                Dim rowTELVORALocalDivReceivedRow As TELVORALocalDivReceivedRow = CType(Me.NewRow,TELVORALocalDivReceivedRow)
                ' Values are matched to columns by position only. Index 0 goes to Receipt and
                ' index 31 to OSAmt. If two String arguments such as Branch and Counter were
                ' swapped here, each value would land in the other's column with no error.
                Dim columnValuesArray() As Object = New Object() {Receipt, Branch, TrnDate, NomsType, Counter, RBankCode, RBankBranch, RChqNo, RChqDate, RChqType, RTerritory, BankChrg, NomsChrg, OSNomsChrg, RegRefNo, PaytDate, DivNo, DivType, ParValue, DivRate, TaxRate, TaxAmt, TaxExempt, Cent, Qty, OSQty, GrossAmt, Amount, Currency, CurrRate, NetAmt, OSAmt}
                ' The values go in while the row is still detached. Several columns are ReadOnly,
                ' and once the row belongs to the table those columns cannot be changed, so this
                ' method or a detached row from NewTELVORALocalDivReceivedRow is where their values
                ' must be given.
                rowTELVORALocalDivReceivedRow.ItemArray = columnValuesArray
                ' Attaching the row raises the Changing and Changed events with the Add action, so
                ' the typed events below fire too. When constraints are enforced, a Receipt that
                ' already exists in the table causes a ConstraintException, and the row is not
                ' added.
                Me.Rows.Add(rowTELVORALocalDivReceivedRow)
                ' Returns the same instance that is now in the table, so later edits through it
                ' change the stored row.
                Return rowTELVORALocalDivReceivedRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key. Constraint1 in InitClass makes Receipt that key,
            ''' so Rows.Find has a key to search. The result is Nothing when no row has the given
            ''' Receipt. String matching follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivReceivedRow
                Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivReceivedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new table obtained from CreateInstance,
                ' so the copy is a TELVORALocalDivReceivedDataTable, but it holds no rows.
                Dim cln As TELVORALocalDivReceivedDataTable = CType(MyBase.Clone,TELVORALocalDivReceivedDataTable)
                ' Points the clone's typed column fields at the clone's own columns. Without this
                ' call, the column properties on the clone would be unset or would not refer to
                ' its columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a fresh table of the same kind,
                ' for example while cloning, so the copy keeps this typed class.
                Return New TELVORALocalDivReceivedDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the column of the same name in the existing collection. A
            ''' name that is missing leaves its field Nothing, with no error at this point. It is
            ''' called after cloning and after deserialization, when the columns already exist and
            ''' InitClass must not build them again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' This order defines each column's position in ItemArray, and
                ' AddTELVORALocalDivReceivedRow relies on it. Names here must equal the ones InitVars
                ' looks up.
                Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add assigns each column the next ItemArray index, starting with Receipt
                ' at 0.
                MyBase.Columns.Add(Me.columnReceipt)
                Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBranch)
                Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnNomsType = New Global.System.Data.DataColumn("NomsType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNomsType)
                Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCounter)
                Me.columnRBankCode = New Global.System.Data.DataColumn("RBankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRBankCode)
                Me.columnRBankBranch = New Global.System.Data.DataColumn("RBankBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRBankBranch)
                Me.columnRChqNo = New Global.System.Data.DataColumn("RChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRChqNo)
                Me.columnRChqDate = New Global.System.Data.DataColumn("RChqDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRChqDate)
                Me.columnRChqType = New Global.System.Data.DataColumn("RChqType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRChqType)
                Me.columnRTerritory = New Global.System.Data.DataColumn("RTerritory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRTerritory)
                Me.columnBankChrg = New Global.System.Data.DataColumn("BankChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankChrg)
                Me.columnNomsChrg = New Global.System.Data.DataColumn("NomsChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNomsChrg)
                Me.columnOSNomsChrg = New Global.System.Data.DataColumn("OSNomsChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOSNomsChrg)
                Me.columnRegRefNo = New Global.System.Data.DataColumn("RegRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegRefNo)
                Me.columnPaytDate = New Global.System.Data.DataColumn("PaytDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaytDate)
                Me.columnDivNo = New Global.System.Data.DataColumn("DivNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivNo)
                Me.columnDivType = New Global.System.Data.DataColumn("DivType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivType)
                Me.columnParValue = New Global.System.Data.DataColumn("ParValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParValue)
                Me.columnDivRate = New Global.System.Data.DataColumn("DivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivRate)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTaxAmt = New Global.System.Data.DataColumn("TaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmt)
                Me.columnTaxExempt = New Global.System.Data.DataColumn("TaxExempt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxExempt)
                Me.columnCent = New Global.System.Data.DataColumn("Cent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCent)
                Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQty)
                Me.columnOSQty = New Global.System.Data.DataColumn("OSQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOSQty)
                Me.columnGrossAmt = New Global.System.Data.DataColumn("GrossAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossAmt)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnCurrRate = New Global.System.Data.DataColumn("CurrRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrRate)
                Me.columnNetAmt = New Global.System.Data.DataColumn("NetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmt)
                Me.columnOSAmt = New Global.System.Data.DataColumn("OSAmt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOSAmt)
                ' Passing true makes Constraint1 the table's primary key on Receipt. That key is
                ' what Rows.Find in FindByReceipt uses, and it rejects duplicate Receipt values.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceipt}, true))
                Me.columnReceipt.AllowDBNull = false
                Me.columnReceipt.Unique = true
                ' A Receipt string longer than 19 characters is rejected when it is stored. Each
                ' MaxLength below limits its string column in the same way.
                Me.columnReceipt.MaxLength = 19
                Me.columnBranch.MaxLength = 20
                ' The columns marked AllowDBNull false are Receipt, TrnDate, Counter, RChqDate,
                ' PaytDate, TaxAmt, Qty, GrossAmt, Amount, Currency, CurrRate and NetAmt. A row
                ' must have values in all of them before it can be added.
                Me.columnTrnDate.AllowDBNull = false
                ' The columns marked ReadOnly are never also marked as required. Branch and
                ' TaxExempt are the only columns that are neither ReadOnly nor required.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTELVORALocalDivReceivedRow() As TELVORALocalDivReceivedRow
                ' Returns a detached row with every column at its default, DBNull. The caller sets
                ' the fields, including ReadOnly ones, and then adds the row with Rows.Add. Until
                ' it is added, FindByReceipt cannot see the row.
                Return CType(Me.NewRow,TELVORALocalDivReceivedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates, including rows created while loading or merging,
                ' is a TELVORALocalDivReceivedRow. Without this override the typed casts in this
                ' class would fail.
                Return New TELVORALocalDivReceivedRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates arrays of rows, so arrays it returns
            ''' can be cast to arrays of TELVORALocalDivReceivedRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TELVORALocalDivReceivedRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers of the base RowChanged event run before handlers of the typed event
                ' raised on the next line.
                MyBase.OnRowChanged(e)
                ' Wraps the same row and action, such as Add, Change or Commit, in the typed event
                ' arguments. The cast holds because NewRowFromBuilder makes every row of this
                ' table a TELVORALocalDivReceivedRow.
                RaiseEvent TELVORALocalDivReceivedRowChanged(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' If a base RowChanging handler throws, the change is cancelled and the typed
                ' Changing event is never raised.
                MyBase.OnRowChanging(e)
                RaiseEvent TELVORALocalDivReceivedRowChanging(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so typed handlers can read its
                ' values only through DataRowVersion.Original. Reading current values throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                RaiseEvent TELVORALocalDivReceivedRowDeleted(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so typed Deleting handlers can still
                ' read its current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent TELVORALocalDivReceivedRowDeleting(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveTELVORALocalDivReceivedRow(ByVal row As TELVORALocalDivReceivedRow)
                ' Rows.Remove takes the row out of the table completely, unlike Delete, so no
                ' Deleted row is left behind for a later update to act on. Passing a row that is
                ' not in this table throws an ArgumentException.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML type for the table. Its sequence allows any number of XML Schema
                ' elements, followed by one required diffgram element, plus two fixed attributes
                ' that give the data set's namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProEqtBo is created only to read its Namespace and to get its
                ' serializable schema, so nothing in the caller's data set is touched.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of inline schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a schema for them is
                ' available, and accepts them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TELVORALocalDivReceivedDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set's schema is added to the set only if no identical schema is already
                ' there, which avoids loading the same schema twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas that share the data set schema's target namespace are compared. If
                ' the set has none, control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized data set schema once. Each candidate from the
                        ' set is written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so that each candidate's bytes start at position 0 and
                            ' nothing is left from the previous candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot be identical, so the
                            ' byte comparison runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams move forward one byte per test, and the loop stops
                                ' at the end of s1 or at the first mismatch. With equal lengths,
                                ' s2 never runs out first. For two 3-byte streams that differ at
                                ' the second byte, the loop stops at position 2, which is not 3,
                                ' so that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched. The schema is
                                ' already in the set, so the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: an early return,
                        ' the loop finishing, or an exception while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the target namespace matched byte for byte, or when
                ' the namespace was absent. The data set's schema is added so that the returned
                ' type can be resolved against it.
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
            Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivClaimRow)
            
            ''' <summary>
            ''' Each of these fields holds one column of the claim table and backs the matching
            ''' Column property. The constructors fill them through InitClass or InitVars, and they
            ''' stay Nothing until one of those runs.
            ''' </summary>
            Private columnReceipt As Global.System.Data.DataColumn
            
            Private columnClient As Global.System.Data.DataColumn
            
            Private columnBranch As Global.System.Data.DataColumn
            
            Private columnSubDivNo As Global.System.Data.DataColumn
            
            Private columnCDSAcct As Global.System.Data.DataColumn
            
            Private columnQty As Global.System.Data.DataColumn
            
            Private columnGrossAmt As Global.System.Data.DataColumn
            
            Private columnOSStatus As Global.System.Data.DataColumn
            
            Private columnNomsChrg As Global.System.Data.DataColumn
            
            Private columnBankChrg As Global.System.Data.DataColumn
            
            Private columnHandChrg As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnLettRefNo As Global.System.Data.DataColumn
            
            Private columnCBankCode As Global.System.Data.DataColumn
            
            Private columnCBankBranch As Global.System.Data.DataColumn
            
            Private columnCChqNo As Global.System.Data.DataColumn
            
            Private columnCChqDate As Global.System.Data.DataColumn
            
            Private columnCTerritory As Global.System.Data.DataColumn
            
            Private columnCUnClaimChq As Global.System.Data.DataColumn
            
            Private columnBankStatDt As Global.System.Data.DataColumn
            
            Private columnNBankCode As Global.System.Data.DataColumn
            
            Private columnNBankBranch As Global.System.Data.DataColumn
            
            Private columnNChqNo As Global.System.Data.DataColumn
            
            Private columnNChqDate As Global.System.Data.DataColumn
            
            Private columnNTerritory As Global.System.Data.DataColumn
            
            Private columnNAmount As Global.System.Data.DataColumn
            
            Private columnRemark As Global.System.Data.DataColumn
            
            Private columnTaxPrinted As Global.System.Data.DataColumn
            
            Private columnPaytPrinted As Global.System.Data.DataColumn
            
            Private columnLettPrinted As Global.System.Data.DataColumn
            
            Private columnDivVoucher As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must stay "TELVORALocalDivClaim", because schema and XML data are
                ' matched to the table by this name.
                Me.TableName = "TELVORALocalDivClaim"
                ' InitClass runs between BeginInit and EndInit, so the table treats building its
                ' columns and constraints as one initialization that EndInit completes.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but builds no columns and
                ' calls neither InitClass nor InitVars, so the column fields stay Nothing after
                ' this constructor.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's setting, so a table that follows its data set keeps
                ' following it. The source table must belong to a data set, or these comparisons
                ' throw a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name; for example, "en-US" against "fr-FR"
                ' differs, so the table's own Locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns, constraints and rows from the serialized
                ' data. InitVars then binds the typed column fields to those restored columns by
                ' name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ReceiptColumn() As Global.System.Data.DataColumn
                Get
                    ' Each Column property returns its field as is: Nothing before InitClass or
                    ' InitVars runs, and also after InitVars if the table had no column of that
                    ' name.
                    Return Me.columnReceipt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClient
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SubDivNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubDivNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CDSAcctColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCDSAcct
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnQty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GrossAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OSStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOSStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NomsChrgColumn() As Global.System.Data.DataColumn
                Get
                    ' NomsChrg, BankChrg, HandChrg and Amount are separate columns, and no code
                    ' here derives one from another.
                    Return Me.columnNomsChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property HandChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHandChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LettRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLettRefNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CBankCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCBankCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CBankBranchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCBankBranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CChqNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCChqNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CChqDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCChqDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CTerritoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCTerritory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CUnClaimChqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCUnClaimChq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankStatDtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankStatDt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NBankCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other Column properties, this one returns the field without
                    ' checking it, so callers get Nothing rather than an exception while the
                    ' column is unbound.
                    Return Me.columnNBankCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
