' Two strongly typed tables nested in the DsProGenBo DataSet.
' pLorvoVexPositionTrnCheckTranDataTable holds rows keyed by a primary key on qEventTrxID.
' InitClass builds its seventeen columns and rules, and InitVars rebinds the column fields by name
' after Clone. Its Add overloads and FindByqEventTrxID add and look up rows, its On* overrides
' re-raise the base row events as typed events, and GetTypedTableSchema builds its XML schema type
' and registers the DataSet schema in a schema set at most once per matching copy.
' sp_CheckInvalidTran_PriceThresHoldDataTable keeps eight column fields, sets its name and
' settings in its constructors, and exposes the fields through read-only properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging, after the untyped RowChanging event, before a change to a
            ''' row of this table is applied; handlers get the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanging As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change has been applied and after the untyped
            ''' RowChanged event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowChanged As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted, so handlers can still read
            ''' its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleting As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once a row has been marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCheckTranRowDeleted As pLorvoVexPositionTrnCheckTranRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCheckTranRow(ByVal Perc As Double, ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettCurrency As String, ByVal Remarks As String, ByVal TradeDate As Date, ByVal AccDate As Date, ByVal TranPrice As Double, ByVal qStockCode As String, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal Marketprice As Double, ByVal CloseCycle As Integer, ByVal Marketvalue As Double, ByVal SCNetProceed As Decimal, ByVal KeyInDate As Date) As pLorvoVexPositionTrnCheckTranRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row class
                ' succeeds.
                Dim rowpLorvoVexPositionTrnCheckTranRow As pLorvoVexPositionTrnCheckTranRow = CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
                ' The array order must match the Columns.Add order in InitClass. Two swapped
                ' String arguments go into the wrong columns without error, while a value that
                ' cannot be stored in its column's type makes the ItemArray assignment throw.
                Dim columnValuesArray() As Object = New Object() {Perc, qEventTrxID, qTrnCode, qProductType, SettCurrency, Remarks, TradeDate, AccDate, TranPrice, qStockCode, qFundCode, UnitFaceValue, Marketprice, CloseCycle, Marketvalue, SCNetProceed, KeyInDate}
                ' The row is still detached here, so the ReadOnly columns Perc, Marketprice,
                ' CloseCycle and Marketvalue can take values; once the row is attached, editing
                ' those columns throws ReadOnlyException.
                rowpLorvoVexPositionTrnCheckTranRow.ItemArray = columnValuesArray
                ' The non-null rules and the qEventTrxID primary key are checked when the row
                ' joins the table, so a duplicate key fails here and the row is left out.
                Me.Rows.Add(rowpLorvoVexPositionTrnCheckTranRow)
                ' The same row object is returned, now attached with RowState Added, so callers
                ' can read it back or edit its writable columns.
                Return rowpLorvoVexPositionTrnCheckTranRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnCheckTranRow
                ' Rows.Find searches on the primary key set by the UniqueConstraint in InitClass
                ' and returns Nothing when no row matches, which CType passes through as Nothing.
                ' Whether "ab" matches "AB" depends on the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema and constraints but no rows, and it builds the
                ' new object through CreateInstance, so the cast to this class holds.
                Dim cln As pLorvoVexPositionTrnCheckTranDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCheckTranDataTable)
                ' In the copy, the typed column fields start as Nothing. InitVars looks them up
                ' again by name so that the copy's typed accessors point at its own columns rather
                ' than failing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a fresh table of the same type, for
                ' example in Clone, so copies keep this typed class and its overrides.
                Return New pLorvoVexPositionTrnCheckTranDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is bound by column name. The DataColumnCollection string indexer
                ' returns Nothing for a name not present, so a renamed or missing column leaves
                ' its field as Nothing instead of throwing here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The Columns.Add order below sets each column's ItemArray index, which the
                ' 17-argument AddpLorvoVexPositionTrnCheckTranRow depends on.
                Me.columnPerc = New Global.System.Data.DataColumn("Perc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                ' MappingType.Element makes each column serialize as a child XML element of its
                ' row, matching the element-based schema that GetTypedTableSchema builds.
                MyBase.Columns.Add(Me.columnPerc)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketprice = New Global.System.Data.DataColumn("Marketprice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketprice)
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnMarketvalue = New Global.System.Data.DataColumn("Marketvalue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketvalue)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final argument true makes this constraint the table's primary key, which is
                ' what Rows.Find in FindByqEventTrxID needs. Adding a row whose qEventTrxID equals
                ' an existing one throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Perc, Marketprice, CloseCycle and Marketvalue are the only ReadOnly columns, and
                ' they are also the only ones that leave AllowDBNull at its default of true.
                Me.columnPerc.ReadOnly = true
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Assigning a string longer than 19 characters to qEventTrxID throws
                ' ArgumentException when the value is set, so an ID of 20 characters is rejected
                ' before Rows.Add runs.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode holds at most 2 characters, and qProductType and SettCurrency below
                ' hold at most 3 each; longer values are rejected the same way.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, but it
                ' still must not be DBNull.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnTradeDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                ' Marketprice, CloseCycle and Marketvalue are ReadOnly and nullable like Perc, so
                ' rows can come in without them, but callers cannot edit them on an attached row.
                Me.columnMarketprice.ReadOnly = true
                Me.columnCloseCycle.ReadOnly = true
                Me.columnMarketvalue.ReadOnly = true
                ' SCNetProceed and KeyInDate close the list of non-null columns; a row missing
                ' either one fails on Rows.Add.
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCheckTranRow() As pLorvoVexPositionTrnCheckTranRow
                ' The returned row is detached and its columns hold DBNull, since none of them has
                ' a DefaultValue, so every non-null column must be set before the row can be
                ' added.
                Return CType(Me.NewRow,pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow builds every row through this method, so the CType casts in
                ' NewpLorvoVexPositionTrnCheckTranRow and AddpLorvoVexPositionTrnCheckTranRow always
                ' receive the typed row.
                Return New pLorvoVexPositionTrnCheckTranRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table produces, matching what
                ' NewRowFromBuilder builds.
                Return GetType(pLorvoVexPositionTrnCheckTranRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged subscribers see the change
                ' before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate first means the typed event arguments are only
                ' built when someone has subscribed.
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder produces every row of this table as
                    ' the typed row class.
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanged(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging handler, typed or untyped, propagates out
                ' of the edit that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowChanging(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After deletion the row's RowState is Deleted, so handlers that read its current
                ' values get an exception; original values remain available until AcceptChanges.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleted(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so handlers here can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCheckTranRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCheckTranRowDeleting(Me, New pLorvoVexPositionTrnCheckTranRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCheckTranRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCheckTranRow(ByVal row As pLorvoVexPositionTrnCheckTranRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted as
                ' DataRow.Delete does, so a later DataAdapter update sends no DELETE for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Called through XmlSchemaProviderAttribute during XML serialization. It builds a
                ' complex type whose sequence allows any XML Schema elements followed by one
                ' DiffGram element, tags it with fixed namespace and tableTypeName attributes, and
                ' makes sure the DataSet's own schema is in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo supplies the namespace for the fixed attribute and the
                ' full DataSet schema to register.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' For schema particles, Decimal.MaxValue is the value that represents
                ' maxOccurs="unbounded", so zero or more schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCheckTranDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison only runs when xs already holds schemas under the DataSet's
                ' target namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate in the
                        ' set is compared against those bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier candidate cannot remain in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot be identical, for example a 480-byte schema against a
                            ' 500-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or when a pair of bytes differs; both streams are the same
                                ' length here, so s2 never ends first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the DataSet
                ' schema is added before returning the same type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            ''' <summary>
            ''' The column fields are assigned when columns are built or rebound after
            ''' deserialization, and the Column properties below expose them; each stays Nothing
            ''' until then.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnPriceMovement As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are built, so it is already in place when
                ' InitClass runs.
                MyBase.New
                Me.TableName = "sp_CheckInvalidTran_PriceThresHold"
                ' BeginInit and EndInit bracket InitClass so the table is in its initializing
                ' state while its columns and rules are added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table without building columns. The table must
                ' belong to a DataSet, because table.DataSet is read without a check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise this table keeps inheriting the value
                ' from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two separate
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since neither is
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, but
                ' InitClass does not run on this path, so InitVars has to bind the column fields
                ' afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return the cached DataColumn objects, for use in column-based
            ''' calls such as DataRow indexers or Select filters, without a lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMovementColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceMovement
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataRowCollection.Count includes rows marked Deleted until AcceptChanges
                    ' removes them, so this may exceed the number of rows a caller treats as live.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
