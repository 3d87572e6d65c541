' Defines strongly typed in-memory tables for a DataSet. The first table holds archived order
' history rows with sixteen columns and uses RSPID as its unique primary key. The second, named
' sp_GetUTFOrderByFundHouseNTradeDt, carries a wide set of order, charge, switch and cut-off
' columns. InitClass builds the columns and constraints when a table is constructed, and InitVars
' rebinds the cached column fields when a table comes from cloning or deserialization. Rows enter
' through Rows.Add, which enforces the non-null, length and uniqueness rules, and the overridden
' change hooks re-raise each base row event as a typed event.
Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFRSPOrderHstArchDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPOrderHstArchRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base table has processed the change, carrying the
        ''' typed row and the DataRowAction that caused it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowChanged As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row's state has become Deleted, so handlers can only
        ''' read its values through DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowDeleted As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still read
        ''' its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstArchRowDeleting As aaUTFRSPOrderHstArchRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller already built and filled. This is usually a row from
        ''' NewaaUTFRSPOrderHstArchRow, because a row that belongs to another table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFRSPOrderHstArchRow(ByVal row As aaUTFRSPOrderHstArchRow)
            ' Rows.Add validates the row against the rules set in InitClass. A duplicate RSPID
            ' raises ConstraintException and a null in any column raises NoNullAllowedException,
            ' and in either case the table is left unchanged.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Values are assigned by position through ItemArray, so
        ''' the parameter order must match the column order created in InitClass: HistoryDate is
        ''' first and KeyInBy is sixteenth. Reordering columns in InitClass without changing this
        ''' array would put values into the wrong columns or fail type conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaUTFRSPOrderHstArchRow(ByVal HistoryDate As Date, ByVal CapTrnID As String, ByVal UTFTrnID As String, ByVal qFundPortfolioCode As String, ByVal qUTFStockCode As String, ByVal RSPID As String, ByVal IMNo As String, ByVal RegPayAmt As Decimal, ByVal PayCurr As String, ByVal qBankAccNo As String, ByVal SwiftCode As String, ByVal RSPDate As Date, ByVal Status As String, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaUTFRSPOrderHstArchRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
            ' succeeds. The row stays detached until Rows.Add.
            Dim rowaaUTFRSPOrderHstArchRow As aaUTFRSPOrderHstArchRow = CType(Me.NewRow,aaUTFRSPOrderHstArchRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, CapTrnID, UTFTrnID, qFundPortfolioCode, qUTFStockCode, RSPID, IMNo, RegPayAmt, PayCurr, qBankAccNo, SwiftCode, RSPDate, Status, Remarks, KeyInDate, KeyInBy}
            ' Setting ItemArray converts each value to its column type and checks MaxLength. For
            ' example, a PayCurr of "USD" fits the 3-character limit, but a four-character code
            ' throws ArgumentException before the row is ever added.
            rowaaUTFRSPOrderHstArchRow.ItemArray = columnValuesArray
            ' Uniqueness and non-null checks happen here. If the add fails, the row is never
            ' returned and the table keeps its previous rows.
            Me.Rows.Add(rowaaUTFRSPOrderHstArchRow)
            Return rowaaUTFRSPOrderHstArchRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass declares RSPID as the primary key through
        ''' Constraint1; without a key it would throw MissingPrimaryKeyException. It returns Nothing
        ''' when no row matches, and string matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRSPID(ByVal RSPID As String) As aaUTFRSPOrderHstArchRow
            Return CType(Me.Rows.Find(New Object() {RSPID}),aaUTFRSPOrderHstArchRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema and constraints but no rows, and returns the result as this typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaUTFRSPOrderHstArchDataTable = CType(MyBase.Clone,aaUTFRSPOrderHstArchDataTable)
            ' The base Clone creates the new instance through CreateInstance and copies the
            ' columns into it. InitVars then points this class's column fields at the clone's own
            ' columns by name, so typed accessors on the clone do not read the columns of the
            ' original table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a fresh table of the same kind, such as in
        ''' Clone. Returning the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFRSPOrderHstArchDataTable()
        End Function
        
        ''' <summary>
        ''' Only looks up existing columns by name and adds none. A name that is absent from Columns
        ''' leaves its field Nothing, so these names must stay in step with InitClass and with any
        ''' schema read in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        ''' Creates every column, the RSPID primary key, and the per-column null and length rules.
        ''' It runs during construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ItemArray positions, which
            ' AddaaUTFRSPOrderHstArchRow relies on.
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
            ' The final True argument makes RSPID the primary key, which FindByRSPID needs, and
            ' rejects any second row with the same RSPID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRSPID}, true))
            ' Every column in this table disallows DBNull, so all sixteen values must be set
            ' before a row can be added.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnCapTrnID.AllowDBNull = false
            Me.columnCapTrnID.MaxLength = 19
            Me.columnUTFTrnID.AllowDBNull = false
            Me.columnUTFTrnID.MaxLength = 19
            Me.columnqFundPortfolioCode.AllowDBNull = false
            Me.columnqFundPortfolioCode.MaxLength = 15
            Me.columnqUTFStockCode.AllowDBNull = false
            Me.columnqUTFStockCode.MaxLength = 50
            Me.columnRSPID.AllowDBNull = false
            ' Unique is already implied by Constraint1 above; setting it keeps the column's own
            ' flag consistent with that constraint.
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
            ' 2147483647 is Int32.MaxValue, so Remarks has no practical length limit, unlike the
            ' other string columns.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with column defaults. The caller fills it and then passes it to
        ''' AddaaUTFRSPOrderHstArchRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaUTFRSPOrderHstArchRow() As aaUTFRSPOrderHstArchRow
            Return CType(Me.NewRow,aaUTFRSPOrderHstArchRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row created by this table is the typed row class
        ''' that the casts elsewhere expect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaUTFRSPOrderHstArchRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaUTFRSPOrderHstArchRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so that subscribers to the plain RowChanged event run before the
        ''' typed event. The cast of e.Row holds because NewRowFromBuilder creates every row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event-args object is only allocated when at least one handler is attached.
            If (Not (Me.aaUTFRSPOrderHstArchRowChangedEvent) Is Nothing) Then
                RaiseEvent aaUTFRSPOrderHstArchRowChanged(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is committed. A handler that throws, on either the
        ''' base or the typed event, stops the change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaUTFRSPOrderHstArchRowChangingEvent) Is Nothing) Then
                RaiseEvent aaUTFRSPOrderHstArchRowChanging(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This runs after the row is marked Deleted, so reading e.Row's current values here throws
        ''' DeletedRowInaccessibleException; handlers need the Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaUTFRSPOrderHstArchRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaUTFRSPOrderHstArchRowDeleted(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This runs before the delete takes effect, so handlers can still inspect the row's
        ''' current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaUTFRSPOrderHstArchRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaUTFRSPOrderHstArchRowDeleting(Me, New aaUTFRSPOrderHstArchRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstArchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table with no
        ''' pending deletion for a later database update, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaUTFRSPOrderHstArchRow(ByVal row As aaUTFRSPOrderHstArchRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves XML serialization by describing the table element and registering the enclosing
        ''' DataSet's schema in xs. It registers that schema at most once per identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to supply its namespace and full schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which allows an inline schema before the data. Decimal.MaxValue stands for unbounded
            ' occurrences.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element, the format a DataTable
            ' uses to write rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes tie the serialized element to the DataSet's namespace and to
            ' this table class's name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaUTFRSPOrderHstArchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's schema is the one this method registers in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas under the same target
            ' namespace. Otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is written once into s1, and those bytes are the
                    ' reference for comparing each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes left over from an
                        ' earlier, longer schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out cheaply; only schemas of equal
                        ' length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, and the loop stops at the first
                            ' differing byte or at the end of s1. For example, two 500-byte
                            ' schemas that differ at byte 120 stop with s1.Position at 120, which
                            ' is less than 500, so that candidate does not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. An identical schema
                            ' is already registered, so the method returns without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Control reaches this line when xs has no schema for the namespace or none that is
            ' byte-identical. A set holding a different schema under the same namespace therefore
            ' receives a second one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
        
        ''' <summary>
        ''' Each of these fields caches one column of the table so that typed code can reach it
        ''' without a name lookup. The parameterless constructor sets them through InitClass, and
        ''' the serialization constructor sets them through InitVars.
        ''' </summary>
        Private columnqUTFTrnID As Global.System.Data.DataColumn
        
        Private columnqUTFOrderID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqCampaignCode As Global.System.Data.DataColumn
        
        Private columnqChargeCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnExpSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleMethod As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnReconKey As Global.System.Data.DataColumn
        
        Private columnOrderCurr As Global.System.Data.DataColumn
        
        Private columnOrderUnit As Global.System.Data.DataColumn
        
        Private columnOrderProceed As Global.System.Data.DataColumn
        
        Private columnOrderExRate As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnTranUnit As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnTranCost As Global.System.Data.DataColumn
        
        Private columnNetProceed As Global.System.Data.DataColumn
        
        Private columnNetInvAmt As Global.System.Data.DataColumn
        
        Private columnUpfrontRate As Global.System.Data.DataColumn
        
        Private columnUpfrontCharge As Global.System.Data.DataColumn
        
        Private columnCpgUpFrAmt As Global.System.Data.DataColumn
        
        Private columnUpfrontRebate As Global.System.Data.DataColumn
        
        Private columnBankCharges As Global.System.Data.DataColumn
        
        Private columnGSTAmount As Global.System.Data.DataColumn
        
        Private columnBaseCommRate As Global.System.Data.DataColumn
        
        Private columnBaseCommAmt As Global.System.Data.DataColumn
        
        Private columnCpgCommAmt As Global.System.Data.DataColumn
        
        Private columnCommAdj As Global.System.Data.DataColumn
        
        Private columnSwitchFee As Global.System.Data.DataColumn
        
        Private columnTransferFee As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnFCNetProceed As Global.System.Data.DataColumn
        
        Private columnThirdPartyRefId As Global.System.Data.DataColumn
        
        Private columnEPFTransactionCode As Global.System.Data.DataColumn
        
        Private columnReleaseControl As Global.System.Data.DataColumn
        
        Private columnFullRedemption As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnqBreachID As Global.System.Data.DataColumn
        
        Private columnqApprovalID As Global.System.Data.DataColumn
        
        Private columnApprovedDate As Global.System.Data.DataColumn
        
        Private columnqUTFGroupID As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnExcludeCost As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnPRSContributeType As Global.System.Data.DataColumn
        
        Private columnSwitchType As Global.System.Data.DataColumn
        
        Private columnSwithcInPerc As Global.System.Data.DataColumn
        
        Private columnRptSendStatus As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnCancelBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnCurrentHolding As Global.System.Data.DataColumn
        
        Private columnHolidayDate As Global.System.Data.DataColumn
        
        Private columnInterSwitchFlag As Global.System.Data.DataColumn
        
        Private columnIntraSwitchPairCode As Global.System.Data.DataColumn
        
        Private columnIntraSwitchPairName As Global.System.Data.DataColumn
        
        Private columnTrnDesc As Global.System.Data.DataColumn
        
        Private columnPRSFlag As Global.System.Data.DataColumn
        
        Private columnEPFFlag As Global.System.Data.DataColumn
        
        Private columnStatusDesc As Global.System.Data.DataColumn
        
        Private columnGroupingFlag As Global.System.Data.DataColumn
        
        Private columnqGroupEmailID As Global.System.Data.DataColumn
        
        Private columnGroupDate As Global.System.Data.DataColumn
        
        Private columnGroupBy As Global.System.Data.DataColumn
        
        Private columnMode As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        Private columnSwitchTypeDesc As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnIntraSwitchPairHolidayDate As Global.System.Data.DataColumn
        
        Private columnqUTFProcessGrpID As Global.System.Data.DataColumn
        
        Private columnOriginalUTFProcessGrpID As Global.System.Data.DataColumn
        
        Private columnPairUTFProcessGrpID As Global.System.Data.DataColumn
        
        Private columnApplyCutOffFlag As Global.System.Data.DataColumn
        
        Private columnCutOffTime As Global.System.Data.DataColumn
        
        Private columnCutOffConfiguredFlag As Global.System.Data.DataColumn
        
        Private columnCutOffDateTime As Global.System.Data.DataColumn
        
        Private columnAfterCutOffFlag As Global.System.Data.DataColumn
        
        Private columnDefaultSelectFlag As Global.System.Data.DataColumn
        
        Private columnCutOffStatusDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a fully built, empty table that carries the fixed table name used for matching
        ''' during serialization and merges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetUTFOrderByFundHouseNTradeDt"
            ' BeginInit and EndInit bracket InitClass so that the columns and constraints it adds
            ' are processed together at EndInit, rather than one at a time as each is added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table and builds no columns.
        ''' table.DataSet must not be Nothing, because the comparisons below read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. A setting the source merely inherited stays inherited here, so it
            ' follows whatever DataSet this table later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name text, so two separate CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not the source set
            ' them explicitly.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is restored. The base constructor rebuilds the columns and
        ''' rows from info, and InitVars then binds the cached column fields to those restored
        ''' columns; without that step the fields would stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
End Namespace
