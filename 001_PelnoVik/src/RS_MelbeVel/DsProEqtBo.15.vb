' Defines two typed table classes nested in the DsProEqtBo DataSet; each keeps one DataColumn
' field per column and exposes typed rows and typed row events. For the first table, InitClass
' creates its columns, keys and limits, and InitVars later rebinds the same fields by column name
' after cloning or deserialization. Rows are added by position, found by Receipt, and reported
' through typed events once the base DataTable handler has run. GetTypedTableSchema supplies the
' XML schema for the table and adds the DataSet's schema to a schema set only when an identical
' one is not already there. The second table holds its column fields, constructors, column
' accessors and typed row events.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TELVORALocalDivReceivedDataTable
            Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivReceivedRow)
            
            ''' <summary>
            ''' Builds a complete row from one value per column and adds it to the table in a single
            ''' step. This is the only way shown to fill the ReadOnly columns, because those cannot
            ''' be set once the row belongs to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTELVORALocalDivReceivedRow(ByVal Receipt As String, ByVal Branch As String, ByVal TrnDate As Date, ByVal NomsType As String, ByVal Counter As String, ByVal RBankCode As String, ByVal RBankBranch As String, ByVal RChqNo As String, ByVal RChqDate As Date, ByVal RChqType As String, ByVal RTerritory As String, ByVal BankChrg As Decimal, ByVal NomsChrg As Decimal, ByVal OSNomsChrg As Decimal, ByVal RegRefNo As String, ByVal PaytDate As Date, ByVal DivNo As Integer, ByVal DivType As Integer, ByVal ParValue As Decimal, ByVal DivRate As Double, ByVal TaxRate As Double, ByVal TaxAmt As Decimal, ByVal TaxExempt As Double, ByVal Cent As Integer, ByVal Qty As Decimal, ByVal OSQty As Integer, ByVal GrossAmt As Decimal, ByVal Amount As Decimal, ByVal Currency As String, ByVal CurrRate As Double, ByVal NetAmt As Decimal, ByVal OSAmt As Integer) As TELVORALocalDivReceivedRow
                ' NewRow returns a detached row of the typed class, with each column at its
                ' default value, so the cast cannot fail.
                Dim rowTELVORALocalDivReceivedRow As TELVORALocalDivReceivedRow = CType(Me.NewRow,TELVORALocalDivReceivedRow)
                ' Values are matched to columns by position, not by name. Receipt goes to ordinal
                ' 0 and OSAmt to ordinal 31, in the same order InitClass adds the columns.
                ' Reordering either list silently puts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {Receipt, Branch, TrnDate, NomsType, Counter, RBankCode, RBankBranch, RChqNo, RChqDate, RChqType, RTerritory, BankChrg, NomsChrg, OSNomsChrg, RegRefNo, PaytDate, DivNo, DivType, ParValue, DivRate, TaxRate, TaxAmt, TaxExempt, Cent, Qty, OSQty, GrossAmt, Amount, Currency, CurrRate, NetAmt, OSAmt}
                ' Assigning ItemArray on a detached row converts each value to its column's type
                ' and checks MaxLength. For example, a Receipt of 20 characters fails here,
                ' because the Receipt column allows 19.
                rowTELVORALocalDivReceivedRow.ItemArray = columnValuesArray
                ' Adding the row enforces the table's constraints. A Receipt already in the table
                ' breaks the primary key and throws, and so does a null value in a column that
                ' allows no null, so no half-valid row is left in the table.
                Me.Rows.Add(rowTELVORALocalDivReceivedRow)
                ' The same row object that is now in the table is returned, so the caller can keep
                ' editing its writable columns.
                Return rowTELVORALocalDivReceivedRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its primary key, which is the Receipt column made the key in
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByReceipt(ByVal Receipt As String) As TELVORALocalDivReceivedRow
                ' Rows.Find searches the primary-key index and returns Nothing when no row has
                ' this Receipt, so callers must check the result before using it. The
                ' single-element array matches the one-column key.
                Return CType(Me.Rows.Find(New Object() {Receipt}),TELVORALocalDivReceivedRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, not its rows, and keeps the typed column fields usable
            ''' on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance, so the object it
                ' returns is already of this typed class.
                Dim cln As TELVORALocalDivReceivedDataTable = CType(MyBase.Clone,TELVORALocalDivReceivedDataTable)
                ' The fields would otherwise refer to columns of a different table object.
                ' InitVars points them at the clone's own columns, which the typed accessors
                ' depend on.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a new, empty table of the same type,
            ''' as in Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New TELVORALocalDivReceivedDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name that already exists in the
            ''' Columns collection. It creates no columns, which makes it fit for a clone or a
            ''' deserialized table, whose columns exist before the fields are set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking a column up by name returns Nothing when no column has that name, and
                ' the matching field is then left unset.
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
                ' The names looked up here must match the names used in InitClass exactly, or the
                ' field for that column stays unset.
                Me.columnOSAmt = MyBase.Columns("OSAmt")
            End Sub
            
            ''' <summary>
            ''' The order of Columns.Add calls here sets the column ordinals that the positional
            ''' array in AddTELVORALocalDivReceivedRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets no expression, so it holds stored values rather than computed
                ' ones. MappingType.Element writes the column as a child element when the table is
                ' written as XML.
                Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
                ' The final argument True makes this unique constraint the table's primary key on
                ' Receipt, and FindByReceipt depends on that key. Rows.Find has no key to search
                ' without it.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceipt}, true))
                ' Together with the key, this means every row needs a Receipt value that no other
                ' row has. Adding a row with no Receipt or with a repeated one throws when the row
                ' is added.
                Me.columnReceipt.AllowDBNull = false
                Me.columnReceipt.Unique = true
                ' MaxLength limits the number of characters in a string column. For example, with
                ' a limit of 19, a 19-character Receipt is accepted and a 20-character one is
                ' rejected when it is set.
                Me.columnReceipt.MaxLength = 19
                Me.columnBranch.MaxLength = 20
                ' Columns given AllowDBNull = False here, such as TrnDate, Counter, RChqDate,
                ' PaytDate, TaxAmt, Qty, GrossAmt, Amount, Currency, CurrRate and NetAmt, must
                ' hold a value before the row is added. A row from NewTELVORALocalDivReceivedRow
                ' that leaves one of them unset is rejected by Rows.Add.
                Me.columnTrnDate.AllowDBNull = false
                ' A ReadOnly column cannot be changed once its row is in the table. Its value has
                ' to be supplied before Rows.Add, as AddTELVORALocalDivReceivedRow does.
                Me.columnNomsType.ReadOnly = true
                Me.columnNomsType.MaxLength = 4
                Me.columnCounter.AllowDBNull = false
                Me.columnCounter.MaxLength = 50
                ' ReadOnly columns keep the value the row had when it joined the table. Code that
                ' later sets them through a typed property or the row indexer gets an exception
                ' rather than a silent change.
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
                ' ReadOnly on a numeric column works the same way as on a string column. BankChrg,
                ' NomsChrg and OSNomsChrg can only be given their values through the row's initial
                ' values.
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
                ' Without MaxLength on numeric columns, the limits here are only on null values.
                ' Range and sign of TaxAmt and the other amounts are not checked by the table.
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
            ''' Returns an empty, detached row of the typed class. The caller fills it and then adds
            ''' it with Rows.Add; until then it is not part of the table and Find does not see it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTELVORALocalDivReceivedRow() As TELVORALocalDivReceivedRow
                Return CType(Me.NewRow,TELVORALocalDivReceivedRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates is a TELVORALocalDivReceivedRow. The casts in the Add
            ''' method, in FindByReceipt and in the row event overrides rely on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New TELVORALocalDivReceivedRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it needs to make arrays of rows, so those arrays
            ''' hold the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TELVORALocalDivReceivedRow)
            End Function
            
            ''' <summary>
            ''' Raises the typed changed event after the base table has finished its own handling.
            ''' The typed event is raised only when at least one handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event run before
                ' handlers of the typed one.
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing while no handler is subscribed. Checking it
                ' first avoids building an event argument object that nobody would receive.
                If (Not (Me.TELVORALocalDivReceivedRowChangedEvent) Is Nothing) Then
                    ' e.Action, such as Add or Change, is passed through unchanged, so typed
                    ' handlers can tell what kind of change happened.
                    RaiseEvent TELVORALocalDivReceivedRowChanged(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown from a typed handler here stops
            ''' the change, the same as with the base RowChanging event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TELVORALocalDivReceivedRowChangingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivReceivedRowChanging(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row passed along is in the Deleted state, so
            ''' reading its current column values throws; handlers have to read the Original
            ''' version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TELVORALocalDivReceivedRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivReceivedRowDeleted(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion is applied, while the row's values can still be read
            ''' normally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TELVORALocalDivReceivedRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TELVORALocalDivReceivedRowDeleting(Me, New TELVORALocalDivReceivedRowChangeEvent(CType(e.Row,TELVORALocalDivReceivedRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection immediately instead of only marking it Deleted.
            ''' A later database update therefore sends no delete for it; to have the deletion
            ''' saved, Delete has to be called on the row instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTELVORALocalDivReceivedRow(ByVal row As TELVORALocalDivReceivedRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type that XmlSchemaProviderAttribute refers to, used when
            ''' the table is written through XML serialization. It also makes sure the enclosing
            ''' DataSet's schema is in the set passed in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type describes the wrapper for the table's XML: a schema section
                ' followed by a diffgram section.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its namespace and its
                ' serializable schema; no data passes through it.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard accepts elements from the XML Schema namespace, which is
                ' where the inline schema appears.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the schema section may be
                ' absent or repeated with no upper limit.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only when a matching schema is
                ' known and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram element that carries the rows and their
                ' change states.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram section required, unlike the optional schema
                ' section before it.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader check that the XML belongs to this DataSet
                ' namespace and to this table type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TELVORALocalDivReceivedDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is the one that declares this table's columns, so it must
                ' be in the set for the returned type to be usable.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for the same target namespace, each is compared
                ' with the DataSet's schema. This avoids adding a second copy when the method runs
                ' more than once against the same set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams so they can be compared byte by
                    ' byte instead of through the schema object model.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' More than one schema can share a target namespace, so every schema for
                        ' that namespace is checked in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so its length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot be the same, so the byte
                            ' loop runs only when the lengths match. For example, lengths of 812
                            ' and 812 go on to the byte comparison, while 812 and 790 are skipped
                            ' at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams move forward together. The loop stops at the end of
                                ' s1 or at the first position where the two bytes differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the existing
                                ' schema is kept and the type is returned without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in every case, including the early return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching schema was found, either because the namespace was
                ' absent or because every candidate differed. The DataSet's schema is then added
                ' to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TELVORALocalDivClaimDataTable
            Inherits Global.System.Data.TypedTableBase(Of TELVORALocalDivClaimRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn for one column of the claim table. The accessor
            ''' properties below return these fields, so the fields must be set before any accessor
            ''' is read.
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
            
            ''' <summary>
            ''' The fields are declared in the same sequence as the columns they stand for, from
            ''' Receipt through DivVoucher.
            ''' </summary>
            Private columnDivVoucher As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Takes the base DataTable's default setup before the table name and columns are
                ' set.
                MyBase.New
                ' The table name is set before InitClass runs, so the table already has its name
                ' when its columns and constraints are created.
                Me.TableName = "TELVORALocalDivClaim"
                ' BeginInit and EndInit bracket InitClass, so the table's setup is treated as one
                ' initialization and finished only when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies the settings of an existing table into a new typed one, without its
                ' columns or rows.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its DataSet. A
                ' table that follows its DataSet's setting goes on following it rather than being
                ' fixed to a value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, a table with locale
                ' "fr-FR" in a DataSet using "en-US" keeps "fr-FR", while a table whose locale
                ' matches its DataSet's gets none of its own.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when it differs from the
                ' DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, because they have no
                ' DataSet-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores the table's columns and data from
                ' the serialized form.
                MyBase.New(info, context)
                ' After deserialization the columns exist but the typed fields are empty. InitVars
                ' fills the fields by column name so that the accessor properties work.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor returns the column object itself, not a value. Callers use it to index
            ''' rows, build expressions or read the column's settings, and changes made through it
            ''' change the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReceiptColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if it is read before the fields are set by InitClass or
                    ' InitVars.
                    Return Me.columnReceipt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClient
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubDivNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubDivNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CDSAcctColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCDSAcct
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnQty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossAmt
                End Get
            End Property
            
            ''' <summary>
            ''' This accessor and the others return the field as it stands at that moment. A caller
            ''' that keeps the column object across a Clone still holds the original table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OSStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOSStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NomsChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNomsChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HandChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHandChrg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LettRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLettRefNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CBankCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCBankCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CBankBranchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCBankBranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CChqNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCChqNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CChqDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCChqDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CTerritoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCTerritory
                End Get
            End Property
            
            ''' <summary>
            ''' The C, N and Bank-prefixed accessors follow the same pattern as the others: each
            ''' returns the field holding the column named after it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CUnClaimChqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCUnClaimChq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankStatDtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankStatDt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NBankCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNBankCode
                End Get
            End Property
            
            ''' <summary>
            ''' Typed change and delete events for the claim table; each handler receives the row as
            ''' the typed claim row class together with the action taken.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowChanging As TELVORALocalDivClaimRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowChanged As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowDeleting As TELVORALocalDivClaimRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion. The row is then in the Deleted state, and only its original
            ''' values can be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TELVORALocalDivClaimRowDeleted As TELVORALocalDivClaimRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
