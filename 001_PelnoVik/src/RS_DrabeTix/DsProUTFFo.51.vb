' Defines part of a strongly typed in-memory table for daily income distribution records, plus the
' start of a second typed table. The first table builds 24 typed columns in a fixed order, then
' adds null and length limits and a primary key on qDistTrnID. Rows are added in that same column
' order, found by key, cloned and removed through typed wrappers over the base DataTable. Row
' change and delete notifications are passed on as typed events. A shared schema provider
' describes the table for XML serialization and registers the owning dataset's schema once in a
' schema set. The second table sets its name, copies settings from an existing table, and exposes
' a cached column reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
            Inherits TypedTableBase(Of sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            
            ''' <summary>
            ''' Raised after a row of this table has changed, with the row already cast to the typed
            ''' row class; see OnRowChanged for when it fires.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanged As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, so handlers still see the row's current values; see
            ''' OnRowDeleting.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleting As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been deleted; at that point the row is marked as deleted, so
            ''' its current values cannot be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleted As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made with this table's NewRow. Rows.Add throws if the row
            ''' already belongs to a table, if a non-null column is DBNull, or if its qDistTrnID
            ''' duplicates an existing key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_tmpUTFDailyIncomeDistTrnGetDataRow(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The parameters must follow the column order set
            ''' in InitClass, because they are written positionally through ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_tmpUTFDailyIncomeDistTrnGetDataRow( _
                        ByVal qDistTrnID As String,  _
                        ByVal qFIDEventID As String,  _
                        ByVal qMasterID As String,  _
                        ByVal ExDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal Units As Decimal,  _
                        ByVal TotalDistribution As Decimal,  _
                        ByVal DividendEqualization As Decimal,  _
                        ByVal TaxableIncome As Decimal,  _
                        ByVal LocalTaxation As Decimal,  _
                        ByVal ForeignTaxation As Decimal,  _
                        ByVal NonAllowableExp As Decimal,  _
                        ByVal NonTaxableInc As Decimal,  _
                        ByVal WTHTaxAmt As Decimal,  _
                        ByVal NetDistAmount As Decimal,  _
                        ByVal DistMethod As String,  _
                        ByVal qTrnEventTrxID As String,  _
                        ByVal qUTFEventID As String,  _
                        ByVal Status As String,  _
                        ByVal Remarks As String,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal FundName As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowsp_tmpUTFDailyIncomeDistTrnGetDataRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow = CType(Me.NewRow,sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                ' There are 24 values here, one per column, in the order InitClass adds them. For
                ' example, Units is at index 6 and FundName at index 23. Reordering either list
                ' would put values into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qDistTrnID, qFIDEventID, qMasterID, ExDate, qStockCode, qFundCode, Units, TotalDistribution, DividendEqualization, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, WTHTaxAmt, NetDistAmount, DistMethod, qTrnEventTrxID, qUTFEventID, Status, Remarks, KeyInBy, KeyInDate, FundName}
                ' Setting ItemArray converts each value to its column's type and checks MaxLength.
                ' A qFundCode longer than 15 characters is rejected here, before the row is added.
                rowsp_tmpUTFDailyIncomeDistTrnGetDataRow.ItemArray = columnValuesArray
                ' Constraints are checked on add, so a duplicate qDistTrnID throws here and the
                ' row is not added.
                Me.Rows.Add(rowsp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Return rowsp_tmpUTFDailyIncomeDistTrnGetDataRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key set up in InitClass and returns Nothing when no
            ''' row has that qDistTrnID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDistTrnID(ByVal qDistTrnID As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                ' Rows.Find only works because Constraint1 marks qDistTrnID as the primary key.
                ' The one-element array matches that single-column key.
                Return CType(Me.Rows.Find(New Object() {qDistTrnID}),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure through the base class, which builds the new instance
            ''' with CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable = CType(MyBase.Clone,sp_tmpUTFDailyIncomeDistTrnGetDataDataTable)
                ' Points the clone's cached column fields at the clone's own columns. Otherwise
                ' the typed accessors on the copy would not refer to its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable make new instances of this typed class instead of a plain
            ''' DataTable, during Clone and similar copies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field by looking the columns up by name. Use it when
            ''' the columns already exist, such as after cloning or deserialization. A name that is
            ''' not found yields Nothing for that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqDistTrnID = MyBase.Columns("qDistTrnID")
                Me.columnqFIDEventID = MyBase.Columns("qFIDEventID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
                Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
                Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
                Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
                Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
                Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
                Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
                Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
                Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
                Me.columnDistMethod = MyBase.Columns("DistMethod")
                Me.columnqTrnEventTrxID = MyBase.Columns("qTrnEventTrxID")
                Me.columnqUTFEventID = MyBase.Columns("qUTFEventID")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnFundName = MyBase.Columns("FundName")
            End Sub
            
            ''' <summary>
            ''' Creates the schema: adds the 24 columns in ordinal order, then applies the key and
            ''' the per-column limits. Column order here is the contract that ItemArray in the Add
            ''' function depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element, with no expression, so its value is stored
                ' and not computed.
                Me.columnqDistTrnID = New DataColumn("qDistTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDistTrnID)
                Me.columnqFIDEventID = New DataColumn("qFIDEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFIDEventID)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTotalDistribution = New DataColumn("TotalDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnDividendEqualization = New DataColumn("DividendEqualization", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New DataColumn("LocalTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New DataColumn("ForeignTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New DataColumn("NonAllowableExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New DataColumn("NonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnWTHTaxAmt = New DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnNetDistAmount = New DataColumn("NetDistAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnDistMethod = New DataColumn("DistMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                Me.columnqTrnEventTrxID = New DataColumn("qTrnEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnEventTrxID)
                Me.columnqUTFEventID = New DataColumn("qUTFEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFEventID)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                ' The final true argument makes this unique constraint the table's primary key.
                ' Rows.Find in FindByqDistTrnID relies on that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqDistTrnID}, true))
                ' Together with the constraint, these lines require each row to have a non-null
                ' qDistTrnID of at most 20 characters, different from every other row's.
                Me.columnqDistTrnID.AllowDBNull = false
                Me.columnqDistTrnID.Unique = true
                Me.columnqDistTrnID.MaxLength = 20
                Me.columnqFIDEventID.AllowDBNull = false
                Me.columnqFIDEventID.MaxLength = 20
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnExDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnits.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                ' DistMethod holds at most one character and Status at most two, so longer codes
                ' are rejected when assigned.
                Me.columnDistMethod.AllowDBNull = false
                Me.columnDistMethod.MaxLength = 1
                Me.columnqTrnEventTrxID.AllowDBNull = false
                Me.columnqTrnEventTrxID.MaxLength = 20
                Me.columnqUTFEventID.AllowDBNull = false
                Me.columnqUTFEventID.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 1000
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                ' FundName is the only column left nullable, so it may hold DBNull. Every other
                ' column must have a value before a row can be added.
                Me.columnFundName.MaxLength = 350
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the schema's columns. It is not in the table until
            ''' passed to Addsp_tmpUTFDailyIncomeDistTrnGetDataRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_tmpUTFDailyIncomeDistTrnGetDataRow() As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Return CType(Me.NewRow,sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is why every row the table creates is the typed
            ''' row class and the casts elsewhere hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_tmpUTFDailyIncomeDistTrnGetDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable raise its own RowChanged first, then raises the typed event
            ''' with the row cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached, so
                ' the event args are only created when someone is listening.
                If (Not (Me.sp_tmpUTFDailyIncomeDistTrnGetDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_tmpUTFDailyIncomeDistTrnGetDataRowChanged(Me, New sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent(CType(e.Row,sp_tmpUTFDailyIncomeDistTrnGetDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, but it fires before the change is committed, so
            ''' handlers see the proposed change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_tmpUTFDailyIncomeDistTrnGetDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_tmpUTFDailyIncomeDistTrnGetDataRowChanging(Me, New sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent(CType(e.Row,sp_tmpUTFDailyIncomeDistTrnGetDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after deletion; e.Action tells handlers the row was deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_tmpUTFDailyIncomeDistTrnGetDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleted(Me, New sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent(CType(e.Row,sp_tmpUTFDailyIncomeDistTrnGetDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_tmpUTFDailyIncomeDistTrnGetDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleting(Me, New sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent(CType(e.Row,sp_tmpUTFDailyIncomeDistTrnGetDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once. The row is gone from the
            ''' table rather than left marked as deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_tmpUTFDailyIncomeDistTrnGetDataRow(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider. It returns a complex type describing this table
            ''' and makes sure the owning dataset's schema is in the supplied schema set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the serializable schema used
                ' below.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, with lax validation. Decimal.MaxValue is how XmlSchemaAny expresses
                ' an unbounded MaxOccurs.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' also validated laxly.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes tell the reader which dataset
                ' namespace and typed table class this content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_tmpUTFDailyIncomeDistTrnGetDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here, the dataset schema is added to xs unless an identical schema is
                ' already registered under the same target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Writes the dataset schema once, to s1, as the reference for comparing
                        ' against each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 so each candidate schema is written into an empty buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of different length cannot be identical, so the
                            ' byte-by-byte scan only runs when lengths match. For example, 1200
                            ' bytes against 1180 bytes is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until the end of s1 or the first
                                ' differing byte. The loop body is empty because ReadByte itself
                                ' moves the positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' then already present, so the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every path, including the early
                        ' return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when xs has no schema for
                ' that target namespace at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoUTFLoaddataorderDataTable
            Inherits TypedTableBase(Of FoUTFLoaddataorderRow)
            
            ''' <summary>
            ''' Builds an empty table named FoUTFLoadDataOrder and creates its columns through
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoUTFLoadDataOrder"
                ' BeginInit and EndInit wrap the column setup so the table is only finalized after
                ' all columns and constraints exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows. The
            ''' source table must belong to a dataset, because its DataSet is read for each
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's dataset. When they match, this table keeps its own defaults and can
                ' take them from whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during binary deserialization. The base constructor restores the columns, and
            ''' InitVars then rebinds the cached column fields to them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached qFundCode column, so callers can use it without looking it up by
            ''' name each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
        End Class
        
    End Class
End Namespace
