' Defines two typed tables nested in the DsProGenBo dataset: one holds transaction check rows
' keyed by event transaction ID, and the other holds price-threshold check results. Columns are
' created and constrained in InitClass. InitVars rebinds the column fields by name when a table's
' columns arrive some other way, such as through Clone. Rows enter through the typed Add
' overloads, whose value arrays must follow InitClass's column order, and they can be found by key
' through FindByqEventTrxID. Each base row notification is passed on as a typed event, and
' GetTypedTableSchema supplies the XML schema type used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            ''' <summary>
            ''' Typed row events, raised from the matching On* overrides below after the base
            ''' DataTable handling has run; handlers receive the row already cast to
            ''' pLorvoVexPositionTrnCheckTranRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanging As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanged As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleting As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleted As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller already built, usually one from
            ''' NewpLorvoVexPositionTrnCheckTranRow; Rows.Add enforces the column constraints and
            ''' the unique qEventTrxID key at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, and returns the attached row so the
            ''' caller can read back the stored values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCheckTranRow( _
                        ByVal Perc As Double,  _
                        ByVal qEventTrxID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal SettCurrency As String,  _
                        ByVal Remarks As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal TranPrice As Double,  _
                        ByVal qStockCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal Marketprice As Double,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal Marketvalue As Double,  _
                        ByVal SCNetProceed As Decimal,  _
                        ByVal KeyInDate As Date) As pLorvoVexPositionTrnCheckTranRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowpLorvoVexPositionTrnCheckTranRow As pLorvoVexPositionTrnCheckTranRow = CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
                ' The array is positional, so its order must match the order in which InitClass
                ' adds the columns: Perc first, KeyInDate last, 17 values in all; reordering
                ' either list silently puts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {Perc, qEventTrxID, qTrnCode, qProductType, SettCurrency, Remarks, TradeDate, AccDate, TranPrice, qStockCode, qFundCode, UnitFaceValue, Marketprice, CloseCycle, Marketvalue, SCNetProceed, KeyInDate}
                ' Assigning ItemArray converts each value to its column's type while the row is
                ' still detached, so nothing is visible in the table yet.
                rowpLorvoVexPositionTrnCheckTranRow.ItemArray = columnValuesArray
                ' Constraint checks happen here; for example, a second row whose qEventTrxID
                ' equals an existing one raises a ConstraintException, and the row is not added.
                Me.Rows.Add(rowpLorvoVexPositionTrnCheckTranRow)
                Return rowpLorvoVexPositionTrnCheckTranRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key, which InitClass sets to qEventTrxID alone;
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnCheckTranRow
                ' Rows.Find needs the table to have a primary key, and the one-element array
                ' matches the single key column.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            ''' <summary>
            ''' Returns a schema copy of this table whose typed column fields point at the copy's
            ''' own columns, not at this table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates the new table through CreateInstance, so the cast to the
                ' typed class holds.
                Dim cln As pLorvoVexPositionTrnCheckTranDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCheckTranDataTable)
                ' Without this call the clone's column fields would not be bound to the clone's
                ' columns, and the typed accessors would not work on the copy.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the DataTable base create instances of the typed class when it clones or copies
            ''' this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionTrnCheckTranDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the column of the same name already in the Columns
            ''' collection; a name missing from the collection leaves that field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name, so renaming a column in InitClass requires the same
                ' name change here.
                Me.columnPerc = MyBase.Columns("Perc")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketprice = MyBase.Columns("Marketprice")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnMarketvalue = MyBase.Columns("Marketvalue")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Creates every column and its rules for a new table; the Add order here defines the
            ''' positional order that AddpLorvoVexPositionTrnCheckTranRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element when the table is written as XML, and none of
                ' them has a computed expression.
                Me.columnPerc = New DataColumn("Perc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerc)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketprice = New DataColumn("Marketprice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketprice)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnMarketvalue = New DataColumn("Marketvalue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketvalue)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True argument makes this unique constraint the primary key, so
                ' qEventTrxID both rejects duplicates and drives FindByqEventTrxID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Perc, Marketprice, CloseCycle and Marketvalue are read-only and nullable, unlike
                ' the other columns, which all reject DBNull.
                Me.columnPerc.ReadOnly = true
                ' A key column cannot be null, so rows without an event transaction ID are refused
                ' when added.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength limits are checked on assignment; for example, qTrnCode allows 2
                ' characters, so "AB" is stored and "ABC" raises an ArgumentException.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, though
                ' it still may not be null.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnTradeDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                ' These read-only columns can be filled when a row is first loaded, but later
                ' edits to them on an attached row raise a ReadOnlyException.
                Me.columnMarketprice.ReadOnly = true
                Me.columnCloseCycle.ReadOnly = true
                Me.columnMarketvalue.ReadOnly = true
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCheckTranRow() As pLorvoVexPositionTrnCheckTranRow
                ' The returned row is detached and belongs to no table until it is passed to
                ' AddpLorvoVexPositionTrnCheckTranRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this each time it needs a new row, which is why every row
            ''' in this table is the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionTrnCheckTranRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type the table holds, for the TypedTableBase
            ''' enumeration and casts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            ''' <summary>
            ''' After a change is committed, lets the base raise the untyped RowChanged event first,
            ''' then raises the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when it has subscribers, so no event-argument
                ' object is created otherwise.
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanged(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; a handler that throws here stops the change from
            ''' happening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanging(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion; the row is then in the Deleted state, so reading its current
            ''' column values from a handler fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleted(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleting(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and detaches the row at once, so unlike Delete it leaves nothing
            ''' for a later AcceptChanges or RejectChanges to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type for this table and makes sure the whole dataset schema
            ''' is present in xs; the Return type is the same whether or not the schema was added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The complex type says nothing about individual columns; it only allows schema
                ' and diffgram content through the wildcards added below.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is made only to read its Namespace and its serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of XML Schema elements, including none,
                ' with lax validation.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element; MaxOccurs is left at
                ' its default.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so XML
                ' readers can match the payload to this class.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCheckTranDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serializable schema is the one that is compared against xs and then added to
                ' it.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas for this target namespace, each is checked for a
                ' byte-identical copy before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once, while each candidate schema is
                        ' rewritten into s2 in the loop below.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Clears s2 so that each candidate is compared on its own bytes, not
                            ' appended to the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a match without reading any bytes; for
                            ' example, 512 bytes against 498 skips straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first unequal pair
                                ' of bytes or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams whether the loop returns early,
                        ' finishes, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no copy matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            ''' <summary>
            ''' Column fields used by the typed column properties; each field is Nothing until it is
            ''' bound to a column in Columns.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnPriceMovement As DataColumn
            
            ''' <summary>
            ''' Creates an empty table under the stored procedure's table name; the
            ''' BeginInit/EndInit pair wraps column setup so it is applied as a single
            ''' initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before the columns are built, so it is the name used for schema
                ' and XML output.
                Me.TableName = "sp_CheckInvalidTran_PriceThresHold"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and sizing settings from an existing table without its columns or
            ''' rows; table.DataSet must not be Nothing, since its settings are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's values, so otherwise this table keeps following its own
                ' dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, with no comparison to the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns and rows from info, and
            ''' InitVars then binds the column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties expose DataColumn objects for indexers, filters and bindings,
            ''' and return Nothing if the field has not been bound.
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
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMovementColumn() As DataColumn
                Get
                    Return Me.columnPriceMovement
                End Get
            End Property
            
            ''' <summary>
            ''' Number of rows currently in the collection; rows that are deleted but not yet
            ''' accepted are still counted, and the property is hidden from designers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
