' Defines part of the typed DataSet DsProUTFFo with two nested typed tables:
' aaUTFRSPCalsavoDataTable, whose records are keyed by RSPNo, and sp_UTFGetStockPriceDataTable,
' which holds stock price columns. In the first table, InitClass builds the columns and
' constraints once, and InitVars binds the column fields to existing columns by name after cloning
' or deserialization. Rows are created through NewRow, which passes through NewRowFromBuilder so
' that every row can be cast to the typed row class. The row-change overrides run the base
' handling first and then raise the matching typed event. GetTypedTableSchema gives XML
' serialization a schema and adds the DataSet schema to the caller's set only when no
' byte-identical copy is already there. With Option Strict Off, the file allows implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaUTFRSPCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has handled the change, carrying the
            ''' row cast to aaUTFRSPCalsavoRow and the DataRowAction, such as Add or Change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowChanged As aaUTFRSPCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, before the
            ''' base table marks it Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowDeleting As aaUTFRSPCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state. Reading its current
            ''' values then throws, so handlers that need the old data must read the Original
            ''' version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPCalsavoRowDeleted As aaUTFRSPCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by NewaaUTFRSPCalsavoRow. The row must belong to this table and must
            ''' not have been added already, or the call throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFRSPCalsavoRow(ByVal row As aaUTFRSPCalsavoRow)
                ' Rows.Add checks the table's constraints. A row whose RSPNo matches an existing
                ' row fails the unique constraint, and a DBNull in any column fails, because
                ' InitClass makes every column non-nullable. Both failures throw, and the row is
                ' not added. A successful add raises the changing and changed events with the Add
                ' action.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in a single call. The caller gets back the attached
            ''' row, or an exception if any column value or constraint is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFRSPCalsavoRow( _
                        ByVal qFundPortfolioCode As String,  _
                        ByVal qUTFStockCode As String,  _
                        ByVal RSPDetailNo As String,  _
                        ByVal RSPNo As String,  _
                        ByVal RSPType As String,  _
                        ByVal RegPayAmt As Decimal,  _
                        ByVal PayCurr As String,  _
                        ByVal PayRefNo As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal Frequency As Short,  _
                        ByVal StartDate As Date,  _
                        ByVal TerminationDate As Date,  _
                        ByVal RSPDate As Date,  _
                        ByVal LstRSPDate As Date,  _
                        ByVal Inactive As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaUTFRSPCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to aaUTFRSPCalsavoRow always
                ' succeeds for rows this table creates.
                Dim rowaaUTFRSPCalsavoRow As aaUTFRSPCalsavoRow = CType(Me.NewRow,aaUTFRSPCalsavoRow)
                ' The array is positional. Its order must match the order in which InitClass adds
                ' the columns. For example, RegPayAmt is the sixth entry and lands in the sixth
                ' column, which is Decimal, and Frequency is the tenth entry and lands in the
                ' Short column Frequency. Swapping two entries of different types throws on
                ' assignment, and swapping two String entries silently stores values in the wrong
                ' columns.
                Dim columnValuesArray() As Object = New Object() {qFundPortfolioCode, qUTFStockCode, RSPDetailNo, RSPNo, RSPType, RegPayAmt, PayCurr, PayRefNo, qBankAccNo, Frequency, StartDate, TerminationDate, RSPDate, LstRSPDate, Inactive, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value against its column. A string
                ' longer than the column's MaxLength, such as a four-character PayCurr, throws
                ' here, before the row is attached.
                rowaaUTFRSPCalsavoRow.ItemArray = columnValuesArray
                ' The unique RSPNo check happens here. If it throws, the detached row is not
                ' returned and the table is unchanged.
                Me.Rows.Add(rowaaUTFRSPCalsavoRow)
                Return rowaaUTFRSPCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSPNo(ByVal RSPNo As String) As aaUTFRSPCalsavoRow
                ' Rows.Find searches the primary key, which the UniqueConstraint created in
                ' InitClass sets to RSPNo alone, so a single key value is enough. It returns
                ' Nothing when no row has that RSPNo, and callers must test for it before using
                ' the result.
                Return CType(Me.Rows.Find(New Object() {RSPNo}),aaUTFRSPCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows. InitVars then points the copy's column fields at the copy's own
                ' columns, so its typed accessors do not refer to column objects that belong to
                ' another table.
                Dim cln As aaUTFRSPCalsavoDataTable = CType(MyBase.Clone,aaUTFRSPCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a new empty table of the same kind,
                ' such as in Clone, so that copies keep this typed class rather than a plain
                ' DataTable.
                Return New aaUTFRSPCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so these names must match the ones used in
                ' InitClass. A name with no matching column leaves its field Nothing, and later
                ' typed access through that field fails.
                Me.columnqFundPortfolioCode = MyBase.Columns("qFundPortfolioCode")
                Me.columnqUTFStockCode = MyBase.Columns("qUTFStockCode")
                Me.columnRSPDetailNo = MyBase.Columns("RSPDetailNo")
                Me.columnRSPNo = MyBase.Columns("RSPNo")
                Me.columnRSPType = MyBase.Columns("RSPType")
                Me.columnRegPayAmt = MyBase.Columns("RegPayAmt")
                Me.columnPayCurr = MyBase.Columns("PayCurr")
                Me.columnPayRefNo = MyBase.Columns("PayRefNo")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnTerminationDate = MyBase.Columns("TerminationDate")
                Me.columnRSPDate = MyBase.Columns("RSPDate")
                Me.columnLstRSPDate = MyBase.Columns("LstRSPDate")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order, and AddaaUTFRSPCalsavoRow fills them by position
                ' through ItemArray. Reordering these lines without reordering that array would
                ' put values in the wrong columns or fail on type conversion.
                Me.columnqFundPortfolioCode = New Global.System.Data.DataColumn("qFundPortfolioCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundPortfolioCode)
                Me.columnqUTFStockCode = New Global.System.Data.DataColumn("qUTFStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFStockCode)
                Me.columnRSPDetailNo = New Global.System.Data.DataColumn("RSPDetailNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDetailNo)
                Me.columnRSPNo = New Global.System.Data.DataColumn("RSPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPNo)
                Me.columnRSPType = New Global.System.Data.DataColumn("RSPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPType)
                Me.columnRegPayAmt = New Global.System.Data.DataColumn("RegPayAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegPayAmt)
                Me.columnPayCurr = New Global.System.Data.DataColumn("PayCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                Me.columnPayRefNo = New Global.System.Data.DataColumn("PayRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayRefNo)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerminationDate)
                Me.columnRSPDate = New Global.System.Data.DataColumn("RSPDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDate)
                Me.columnLstRSPDate = New Global.System.Data.DataColumn("LstRSPDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLstRSPDate)
                Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True as the last argument makes this constraint the table's primary key,
                ' with RSPNo as its only column. FindByRSPNo depends on this, and any attempt to
                ' have two rows with the same RSPNo is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRSPNo}, true))
                ' From here on, every one of the 17 columns is made non-nullable, so a row can
                ' only be added once all of them hold a value. MaxLength is set only on the String
                ' columns, and a longer value is rejected when it is assigned.
                Me.columnqFundPortfolioCode.AllowDBNull = false
                Me.columnqFundPortfolioCode.MaxLength = 15
                Me.columnqUTFStockCode.AllowDBNull = false
                Me.columnqUTFStockCode.MaxLength = 50
                Me.columnRSPDetailNo.AllowDBNull = false
                Me.columnRSPDetailNo.MaxLength = 50
                Me.columnRSPNo.AllowDBNull = false
                ' RSPNo is limited to 50 characters and must be unique among the rows in the
                ' table. A value that differs only in letter case counts as a duplicate or not
                ' depending on the table's CaseSensitive setting.
                Me.columnRSPNo.Unique = true
                Me.columnRSPNo.MaxLength = 50
                Me.columnRSPType.AllowDBNull = false
                Me.columnRSPType.MaxLength = 50
                Me.columnRegPayAmt.AllowDBNull = false
                Me.columnPayCurr.AllowDBNull = false
                ' PayCurr holds at most 3 characters. For example, a three-letter code is
                ' accepted, but a four-letter value throws when it is assigned.
                Me.columnPayCurr.MaxLength = 3
                Me.columnPayRefNo.AllowDBNull = false
                Me.columnPayRefNo.MaxLength = 50
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnFrequency.AllowDBNull = false
                Me.columnStartDate.AllowDBNull = false
                Me.columnTerminationDate.AllowDBNull = false
                Me.columnRSPDate.AllowDBNull = false
                Me.columnLstRSPDate.AllowDBNull = false
                Me.columnInactive.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The new row is detached. It gets the table's schema but is not in Rows until it is
            ''' passed to AddaaUTFRSPCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFRSPCalsavoRow() As aaUTFRSPCalsavoRow
                ' The new row is detached and in the Detached state. Its non-nullable columns have
                ' no defaults, so every field must be set before AddaaUTFRSPCalsavoRow. Otherwise
                ' the add throws on the first column still holding DBNull.
                Return CType(Me.NewRow,aaUTFRSPCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Makes every row this table creates an aaUTFRSPCalsavoRow, so the casts in the typed
            ''' methods and events succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this with a builder it supplies, whenever NewRow runs or
                ' rows are loaded.
                Return New aaUTFRSPCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Lets the base table know the concrete row class when it needs one, for example
                ' to create arrays of rows of the right type.
                Return GetType(aaUTFRSPCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' aaUTFRSPCalsavoRowChangedEvent is the hidden delegate field that Visual Basic
                ' creates for the event. Testing it for Nothing skips building the event arguments
                ' when no handler is attached.
                If (Not (Me.aaUTFRSPCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowChanged(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging handlers run before the change is committed. An exception thrown by
                ' a handler here, or by a typed handler below, propagates and stops the add or
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFRSPCalsavoRowChangingEvent) Is Nothing) Then
                    ' Raised with the same row and action as the base event, so a typed handler
                    ' sees the proposed values before they are committed.
                    RaiseEvent aaUTFRSPCalsavoRowChanging(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first, so when the typed event fires the row is already
                ' in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFRSPCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowDeleted(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted. An exception thrown from a handler here
                ' prevents the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFRSPCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFRSPCalsavoRowDeleting(Me, New aaUTFRSPCalsavoRowChangeEvent(CType(e.Row,aaUTFRSPCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFRSPCalsavoRow(ByVal row As aaUTFRSPCalsavoRow)
                ' Rows.Remove takes the row out of the table completely, rather than marking it
                ' Deleted. An adapter update therefore sees no deletion for this row. To record
                ' the deletion as a change, the row's own Delete method is the one to use.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProUTFFo instance supplies both the namespace used below and the full
                ' DataSet schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' processed laxly, so an inline schema may be present or absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' This matches the diffgram form in which the table's rows and their change states
                ' are written.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These two attributes have fixed values, the DataSet namespace and the table
                ' class name, so a reader can tell which typed table the XML describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFRSPCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is produced in its serializable form, so that it can be written to a
                ' stream and compared byte by byte below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the same target namespace, each one is
                ' compared with the DataSet schema, and the schema is not added again when an
                ' identical one is found. Adding a second schema with the same target namespace
                ' could cause duplicate-definition errors when the set is compiled.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and every candidate is
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so that no bytes
                            ' from the previous candidate are left behind to distort the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean the schemas are not identical, so the
                            ' byte-by-byte loop only runs when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step until the end of s1 or
                                ' the first byte that differs. The loop body is empty because the
                                ' ReadByte calls in the condition do all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches Length only if every byte matched. For example,
                                ' with two 500-byte schemas that differ at byte 120, the loop
                                ' exits with Position 120, which is not equal to 500, and the next
                                ' candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding anything. The Finally block still
                                    ' closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early Return, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for the target namespace, or when none of
                ' those schemas is byte-identical to the DataSet schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetStockPriceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetStockPriceRow)
            
            ''' <summary>
            ''' Names the table and calls InitClass between BeginInit and EndInit, so that the
            ''' columns and constraints are set up while the table is in its initialization state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UTFGetStockPrice"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names as strings, so two CultureInfo objects with
                ' the same name count as equal and Locale is not set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns a field bound by InitClass or InitVars. Callers can use
            ''' it to index rows or look up columns without a string lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastBuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastBuyPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RedeemPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRedeemPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastRedeemPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastRedeemPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValuePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValuePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValuePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuePrice12DColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValuePrice12D
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValuePrice12DColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValuePrice12D
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastHWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastHWM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossPerfFeePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossPerfFeePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastGrossPerfFeePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastGrossPerfFeePrice
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers and property grids by Browsable(false).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until AcceptChanges removes
                    ' them, so it can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetStockPriceRow
                Get
                    ' The default property, so table(i) returns the typed row at that position. An
                    ' index outside 0 to Count minus 1 throws, and the cast succeeds only when the
                    ' stored row is an sp_UTFGetStockPriceRow.
                    Return CType(Me.Rows(index),sp_UTFGetStockPriceRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
