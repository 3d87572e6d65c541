' Holds part of the typed DataSet DsProUTFFo: a typed table named paaUTFCorporateEventSelectStatus
' and the start of a second typed table for the sp_GetDataAfterUTFCorpEvent result. InitClass
' creates each table's columns, and a field per column caches them; InitVars rebinds those fields
' by column name after cloning or deserialization, so the typed accessors point at the columns the
' table holds. Rows come from NewRow, which the overridden NewRowFromBuilder turns into typed
' rows. Row change notifications from the base DataTable are re-raised as typed events.
' GetTypedTableSchema describes a table to XmlSerializer when it is serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class paaUTFCorporateEventSelectStatusDataTable
        Inherits TypedTableBase(Of paaUTFCorporateEventSelectStatusRow)
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted,
        ''' because DataRowCollection keeps them until AcceptChanges; Browsable(false) hides it from
        ''' designers.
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
        ''' Returns the row at a zero-based position in Rows, and an index outside 0 to Count-1
        ''' throws from the underlying collection. The cast holds because NewRowFromBuilder makes
        ''' every row of this table a paaUTFCorporateEventSelectStatusRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaUTFCorporateEventSelectStatusRow
            Get
                Return CType(Me.Rows(index),paaUTFCorporateEventSelectStatusRow)
            End Get
        End Property
        
        ''' <summary>
        ''' OnRowChanging raises this after the base DataTable raises its own RowChanging, and
        ''' passes the row already cast to the typed row along with the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowChanging As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowChanged As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowDeleting raises this before the row is marked deleted, so handlers can still read
        ''' its current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowDeleting As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowDeleted As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere, normally one from NewpaaUTFCorporateEventSelectStatusRow;
        ''' Rows.Add throws if the row already belongs to a table, and otherwise raises the Changing
        ''' and Changed events with action Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaUTFCorporateEventSelectStatusRow(ByVal row As paaUTFCorporateEventSelectStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call. The Date, Integer, Decimal and Double parameters
        ''' are value types, so this overload cannot leave those columns null; to store DBNull, set
        ''' the values on a row from NewpaaUTFCorporateEventSelectStatusRow instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaUTFCorporateEventSelectStatusRow( _
                    ByVal DECLAREID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal TrnDesc As String,  _
                    ByVal DeclareDate As Date,  _
                    ByVal ExecuteDate As Date,  _
                    ByVal TBasis As Integer,  _
                    ByVal Ratio As Decimal,  _
                    ByVal Remarks As String,  _
                    ByVal MSTCOUNT As Integer,  _
                    ByVal TRNCOUNT As Integer,  _
                    ByVal DECSTATUS As String,  _
                    ByVal SELECTDATE As Date,  _
                    ByVal RoundOption As Integer,  _
                    ByVal RoundDecPoint As Integer,  _
                    ByVal MaturityDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettleCurr As String,  _
                    ByVal Price As Double) As paaUTFCorporateEventSelectStatusRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds; the
            ' row stays detached until Rows.Add below.
            Dim rowpaaUTFCorporateEventSelectStatusRow As paaUTFCorporateEventSelectStatusRow = CType(Me.NewRow,paaUTFCorporateEventSelectStatusRow)
            ' ItemArray assigns by position, so this order must match the column order fixed in
            ' InitClass: swapping DeclareDate and ExecuteDate here would silently store each date
            ' in the other column.
            Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, Ratio, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, SettleDate, SettleCurr, Price}
            ' ItemArray converts each value to its column type and checks string lengths, so a
            ' qTrnCode of "ABC" (3 characters against MaxLength 2) is rejected with an exception
            ' before the row reaches the table.
            rowpaaUTFCorporateEventSelectStatusRow.ItemArray = columnValuesArray
            ' The row is added last, so a row that fails conversion never enters Rows; Add raises
            ' the typed Changing and Changed events through the overrides below.
            Me.Rows.Add(rowpaaUTFCorporateEventSelectStatusRow)
            Return rowpaaUTFCorporateEventSelectStatusRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure without the rows into an instance made by
            ' CreateInstance.
            Dim cln As paaUTFCorporateEventSelectStatusDataTable = CType(MyBase.Clone,paaUTFCorporateEventSelectStatusDataTable)
            ' Rebinds the column fields to the clone's own DataColumn objects, so typed access on
            ' the clone reads the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a fresh table of the same type, as in Clone;
            ' returning a plain DataTable here would make the CType in Clone fail.
            Return New paaUTFCorporateEventSelectStatusDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A name missing from Columns leaves its field Nothing,
            ' so these names must match the ones given in InitClass exactly.
            Me.columnDECLAREID = MyBase.Columns("DECLAREID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
            Me.columnTBasis = MyBase.Columns("TBasis")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnMSTCOUNT = MyBase.Columns("MSTCOUNT")
            Me.columnTRNCOUNT = MyBase.Columns("TRNCOUNT")
            Me.columnDECSTATUS = MyBase.Columns("DECSTATUS")
            Me.columnSELECTDATE = MyBase.Columns("SELECTDATE")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleCurr = MyBase.Columns("SettleCurr")
            Me.columnPrice = MyBase.Columns("Price")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the twenty columns in the order AddpaaUTFCorporateEventSelectStatusRow
            ' relies on; MappingType.Element writes each column as a child element in XML.
            Me.columnDECLAREID = New DataColumn("DECLAREID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECLAREID)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnExecuteDate = New DataColumn("ExecuteDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnTBasis = New DataColumn("TBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnRatio = New DataColumn("Ratio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnMSTCOUNT = New DataColumn("MSTCOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTCOUNT)
            Me.columnTRNCOUNT = New DataColumn("TRNCOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRNCOUNT)
            Me.columnDECSTATUS = New DataColumn("DECSTATUS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECSTATUS)
            Me.columnSELECTDATE = New DataColumn("SELECTDATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTDATE)
            Me.columnRoundOption = New DataColumn("RoundOption", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New DataColumn("RoundDecPoint", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleCurr = New DataColumn("SettleCurr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            ' Only the String columns get length limits here. Assigning a longer string to any of
            ' them raises an exception rather than truncating.
            Me.columnDECLAREID.MaxLength = 20
            Me.columnqStockCode.MaxLength = 20
            Me.columnStockName.MaxLength = 200
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTrnDesc.MaxLength = 30
            ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDECSTATUS.MaxLength = 3
            Me.columnSettleCurr.MaxLength = 3
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaUTFCorporateEventSelectStatusRow() As paaUTFCorporateEventSelectStatusRow
            ' Returns a detached row with every column DBNull, because no column here sets a
            ' DefaultValue; the row joins the table only when passed to
            ' AddpaaUTFCorporateEventSelectStatusRow.
            Return CType(Me.NewRow,paaUTFCorporateEventSelectStatusRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow and the base class's row loading both call this, which is what makes every
            ' row of the table the typed row class.
            Return New paaUTFCorporateEventSelectStatusRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type to use when it builds row arrays.
            Return GetType(paaUTFCorporateEventSelectStatusRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first so that untyped RowChanged handlers run before the typed
            ' event; the cast relies on every row being typed.
            MyBase.OnRowChanged(e)
            RaiseEvent paaUTFCorporateEventSelectStatusRowChanged(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Throwing from a typed RowChanging handler aborts the pending change, just as with
            ' the base event.
            RaiseEvent paaUTFCorporateEventSelectStatusRowChanging(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time RowDeleted is raised the row is marked Deleted, so reading its current
            ' values throws; handlers must read the Original version instead.
            RaiseEvent paaUTFCorporateEventSelectStatusRowDeleted(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' RowDeleting fires before the row state changes, so the row's values are still
            ' readable here.
            RaiseEvent paaUTFCorporateEventSelectStatusRowDeleting(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaUTFCorporateEventSelectStatusRow(ByVal row As paaUTFCorporateEventSelectStatusRow)
            ' Rows.Remove drops the row from the collection entirely, unlike Delete, which leaves
            ' a Deleted row for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a type with any XML Schema content followed by one diffgram block, tagged
            ' with the DataSet namespace and the table type name. It also adds the full DataSet
            ' schema to xs unless an identical copy is already there.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProUTFFo supplies the namespace and the schema text; its data is never
            ' used.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' Allows zero or more elements from the XML Schema namespace, validated laxly, so an
            ' inline schema can travel ahead of the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the rows.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes let a reader map the XML back to this DataSet's namespace and
            ' to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaUTFCorporateEventSelectStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds a schema with the same target
            ' namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and compared against each
                    ' existing schema written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write stops bytes from a longer earlier schema
                        ' from leaking into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be equal, so the byte loop runs only
                        ' for schemas of the same length.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The position check comes first, so ReadByte is never called past the
                            ' end. Each ReadByte advances both streams, so a mismatch at the 37th
                            ' byte of 500 leaves s1 at position 37, short of 500, and the next
                            ' schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already registered and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit, including the early Return
                    ' above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with the same target namespace matched byte for byte, or when
            ' none shared that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetDataAfterUTFCorpEventDataTable
        Inherits TypedTableBase(Of sp_GetDataAfterUTFCorpEventRow)
        
        ''' <summary>
        ''' Builds an empty table under the fixed name sp_GetDataAfterUTFCorpEvent. BeginInit and
        ''' EndInit bracket InitClass, so the columns are set up while the table is in
        ''' initialization mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetDataAfterUTFCorpEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive, Locale and Namespace only where the source table overrides its
            ' DataSet, so otherwise the new table takes its own DataSet's settings. table.DataSet
            ' must not be Nothing, or these comparisons throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally; this constructor creates no
            ' columns and copies no rows.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the schema and rows from the serialized data, and
            ' InitVars then binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the DataColumn cached in its field, giving callers a typed
        ''' handle for expressions, sorting or binding without a string lookup; it is Nothing until
        ''' that field has been bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUFVColumn() As DataColumn
            Get
                Return Me.columnTranUFV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoldingColumn() As DataColumn
            Get
                Return Me.columnHolding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrevUFVColumn() As DataColumn
            Get
                Return Me.columnPrevUFV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCostSCColumn() As DataColumn
            Get
                Return Me.columnTranCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this one returns only what the field holds, so
        ''' renaming the column changes its name but not which DataColumn is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
