' Part of a typed ADO.NET table nested inside the DsProUTFFo DataSet: it defines sixteen columns,
' adds, finds and removes rows as aaUTFRSPOrderHstArchRow, re-raises row events with typed
' arguments, and adds the table's XML schema type to a schema set. InitClass creates the columns
' and their rules and stores each in a columnX field. InitVars later re-reads those fields from
' the live Columns collection, which Clone depends on. The column accessors,
' AddaaUTFRSPOrderHstArchRow and FindByRSPID all rely on those fields and on RSPID being the
' primary key. Option Strict Off permits implicit narrowing conversions in this file, though the
' casts below are written out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaUTFRSPOrderHstArchDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPOrderHstArchRow)
            
            ''' <summary>
            ''' Each column accessor returns the field set by InitClass or InitVars, so callers can
            ''' index rows by DataColumn rather than by a column name string that could be mistyped;
            ''' the remaining accessors follow the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IMNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIMNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegPayAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRegPayAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwiftCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwiftCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSPDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, whatever its RowState, so rows marked Deleted but not yet
            ''' accepted are still included.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row to the typed row; an index outside 0 to Count - 1 throws from the
            ''' Rows collection before the cast runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFRSPOrderHstArchRow
                Get
                    Return CType(Me.Rows(index),aaUTFRSPOrderHstArchRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row built by NewaaUTFRSPOrderHstArchRow or NewRow; table constraints are
            ''' checked on add, so a duplicate RSPID or a null in any non-nullable column fails
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFRSPOrderHstArchRow(ByVal row As aaUTFRSPOrderHstArchRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from sixteen values, one for each column, with no
            ''' column defaults involved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFRSPOrderHstArchRow(ByVal HistoryDate As Date, ByVal CapTrnID As String, ByVal UTFTrnID As String, ByVal qFundPortfolioCode As String, ByVal qUTFStockCode As String, ByVal RSPID As String, ByVal IMNo As String, ByVal RegPayAmt As Decimal, ByVal PayCurr As String, ByVal qBankAccNo As String, ByVal SwiftCode As String, ByVal RSPDate As Date, ByVal Status As String, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaUTFRSPOrderHstArchRow
                ' NewRow goes through NewRowFromBuilder, so the result is already the typed row,
                ' detached until it is added.
                Dim rowaaUTFRSPOrderHstArchRow As aaUTFRSPOrderHstArchRow = CType(Me.NewRow,aaUTFRSPOrderHstArchRow)
                ' The array order must match the order in which InitClass adds columns, because
                ' ItemArray assigns values by position; for example, swapping Status and Remarks
                ' here would store each text in the other column without any error.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, CapTrnID, UTFTrnID, qFundPortfolioCode, qUTFStockCode, RSPID, IMNo, RegPayAmt, PayCurr, qBankAccNo, SwiftCode, RSPDate, Status, Remarks, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column, so a string longer
                ' than that column's MaxLength (for example a four-letter PayCurr where MaxLength
                ' is 3) is rejected at this point, before the row joins the table.
                rowaaUTFRSPOrderHstArchRow.ItemArray = columnValuesArray
                ' The unique primary-key constraint on RSPID is enforced here, so adding a second
                ' row whose RSPID already exists in the table throws and leaves the table
                ' unchanged.
                Me.Rows.Add(rowaaUTFRSPOrderHstArchRow)
                ' Returns the same row instance that now belongs to the table, so later edits
                ' through it update the stored row.
                Return rowaaUTFRSPOrderHstArchRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its RSPID, the sole primary-key column set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSPID(ByVal RSPID As String) As aaUTFRSPOrderHstArchRow
                ' Rows.Find uses the PrimaryKey array, which holds only RSPID, so the key array
                ' has one element; if no row has that RSPID, Find returns Nothing and the cast
                ' passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {RSPID}),aaUTFRSPOrderHstArchRow)
            End Function
            
            ''' <summary>
            ''' Copies the table structure and not its rows, and returns the result as the typed
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new object through CreateInstance, so the cast to the
                ' typed table always succeeds.
                Dim cln As aaUTFRSPOrderHstArchDataTable = CType(MyBase.Clone,aaUTFRSPOrderHstArchDataTable)
                ' Without this step the column fields of the clone would not be bound to the
                ' clone's own Columns collection, and its typed accessors could return columns
                ' that belong to a different table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh instance of the same type, for example
            ''' during Clone, so copies stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaUTFRSPOrderHstArchDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the column with the same name in the current Columns
            ''' collection; a name that is not present leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, so these strings must stay in step with the names that
                ' InitClass gives the columns.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnCapTrnID = MyBase.Columns("CapTrnID")
                Me.columnUTFTrnID = MyBase.Columns("UTFTrnID")
                Me.columnqFundPortfolioCode = MyBase.Columns("qFundPortfolioCode")
                Me.columnqUTFStockCode = MyBase.Columns("qUTFStockCode")
                Me.columnRSPID = MyBase.Columns("RSPID")
                Me.columnIMNo = MyBase.Columns("IMNo")
                Me.columnRegPayAmt = MyBase.Columns("RegPayAmt")
                Me.columnPayCurr = MyBase.Columns("PayCurr")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnSwiftCode = MyBase.Columns("SwiftCode")
                Me.columnRSPDate = MyBase.Columns("RSPDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the schema: it adds sixteen columns in a fixed order, then the key
            ''' constraint, then nullability and length rules; every column rejects DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so when the table is written as XML each
                ' value becomes a child element of the row rather than an attribute.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnCapTrnID = New Global.System.Data.DataColumn("CapTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapTrnID)
                Me.columnUTFTrnID = New Global.System.Data.DataColumn("UTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFTrnID)
                Me.columnqFundPortfolioCode = New Global.System.Data.DataColumn("qFundPortfolioCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundPortfolioCode)
                Me.columnqUTFStockCode = New Global.System.Data.DataColumn("qUTFStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFStockCode)
                Me.columnRSPID = New Global.System.Data.DataColumn("RSPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPID)
                Me.columnIMNo = New Global.System.Data.DataColumn("IMNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIMNo)
                Me.columnRegPayAmt = New Global.System.Data.DataColumn("RegPayAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegPayAmt)
                Me.columnPayCurr = New Global.System.Data.DataColumn("PayCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnSwiftCode = New Global.System.Data.DataColumn("SwiftCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwiftCode)
                Me.columnRSPDate = New Global.System.Data.DataColumn("RSPDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByRSPID depends on; it covers RSPID alone.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRSPID}, true))
                ' Non-nullable columns reject DBNull once the row is added, so a new row must have
                ' every one of these sixteen values set before Rows.Add.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnCapTrnID.AllowDBNull = false
                ' MaxLength applies only to string columns; a CapTrnID of twenty characters is
                ' refused, while nineteen is accepted.
                Me.columnCapTrnID.MaxLength = 19
                Me.columnUTFTrnID.AllowDBNull = false
                Me.columnUTFTrnID.MaxLength = 19
                Me.columnqFundPortfolioCode.AllowDBNull = false
                Me.columnqFundPortfolioCode.MaxLength = 15
                Me.columnqUTFStockCode.AllowDBNull = false
                Me.columnqUTFStockCode.MaxLength = 50
                Me.columnRSPID.AllowDBNull = false
                ' Unique is also set directly on the column, which agrees with the constraint
                ' added above rather than adding a second rule.
                Me.columnRSPID.Unique = true
                Me.columnRSPID.MaxLength = 50
                Me.columnIMNo.AllowDBNull = false
                Me.columnIMNo.MaxLength = 50
                Me.columnRegPayAmt.AllowDBNull = false
                Me.columnPayCurr.AllowDBNull = false
                Me.columnPayCurr.MaxLength = 3
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnSwiftCode.AllowDBNull = false
                Me.columnSwiftCode.MaxLength = 50
                Me.columnRSPDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 100
                Me.columnRemarks.AllowDBNull = false
                ' Remarks is limited only by Integer.MaxValue characters, which in practice means
                ' no length limit.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a new detached typed row that carries the column defaults; callers fill it
            ''' and then pass it to AddaaUTFRSPOrderHstArchRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFRSPOrderHstArchRow() As aaUTFRSPOrderHstArchRow
                ' The cast is valid because NewRow calls NewRowFromBuilder below, which always
                ' builds the typed row.
                Return CType(Me.NewRow,aaUTFRSPOrderHstArchRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a row object, both from NewRow and when
            ''' loading data, so every row in this table is the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaUTFRSPOrderHstArchRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives DataTable the row type it uses when it allocates row storage, such as row
            ''' arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaUTFRSPOrderHstArchRow)
            End Function
            
            ''' <summary>
            ''' Each override calls the base handler first, so the untyped DataTable events fire,
            ''' and then raises the typed event with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The row cast cannot fail, because NewRowFromBuilder creates every row in the
                ' table as the typed class.
                RaiseEvent aaUTFRSPOrderHstArchRowChanged(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The Changing event fires before the change is committed; an exception thrown by a
            ''' handler is raised out of the change that set off the event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaUTFRSPOrderHstArchRowChanging(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' For Deleted, the row passed on has RowState Deleted, so a handler that reads current
            ''' values from it throws; original values can still be read with
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaUTFRSPOrderHstArchRowDeleted(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row is marked, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaUTFRSPOrderHstArchRowDeleting(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and then accepts the deletion, so the row leaves the
            ''' collection at once and is not kept as a pending delete for an adapter to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFRSPOrderHstArchRow(ByVal row As aaUTFRSPOrderHstArchRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the schema set contains the
            ''' DataSet schema, without adding a byte-identical duplicate for the same target
            ''' namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type has a sequence of two wildcard elements and two attributes with
                ' fixed values that name the DataSet namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance supplies the namespace and the serializable schema used
                ' below; it holds no data.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' so an inline schema may come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the inline schema optional.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes elements from the diffgram namespace, which DataSet
                ' uses for its change-tracking XML format.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram part required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute is fixed to the DataSet's Namespace property, so documents that
                ' claim another namespace do not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFRSPOrderHstArchDataTable"
                type.Attributes.Add(attribute2)
                ' The type is complete at this point, so each return below gives back the same
                ' type object; only whether the schema set changes differs.
                type.Particle = sequence
                ' Produces the DataSet schema as an XmlSchema object; its TargetNamespace is the
                ' key used to look for existing schemas in the set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set has nothing for that namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams and compared as bytes, because
                    ' XmlSchema offers no structural equality check.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once; only s2 is rewritten for each schema in the set that
                        ' has the same namespace.
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace, so each is tested in
                        ' turn until one matches.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the bytes left by the previous candidate, so
                            ' the length test compares this schema alone.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be equal, so the byte loop runs
                            ' only when the lengths match, such as 512 and 512 but not 512 and
                            ' 480.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step until s1 ends or two bytes differ;
                                ' AndAlso skips the reads once s1 is at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position reaches the length only if every byte matched; a
                                ' difference at byte 100 of 512 stops the loop at position 101, so
                                ' that schema is passed over.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already present, so the set is
                                    ' returned as it was, and adding again would register the same
                                    ' schema twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally runs even on the early Return above, so both streams are closed
                        ' in every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set lacks the namespace or when no schema of that namespace
                ' matched byte for byte; the new DataSet schema is then added.
                xs.Add(dsSchema)
                ' The caller receives the same complex type whether or not the set was changed.
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
