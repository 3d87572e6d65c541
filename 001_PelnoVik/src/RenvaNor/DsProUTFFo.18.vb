' Defines typed tables nested in the DsProUTFFo DataSet. The first table stores corporate-event
' status rows in 20 fixed columns and exposes typed ways to create, add, index and remove rows. It
' also raises typed row events and publishes its XML schema. The second table holds per-stock
' values and exposes its columns as properties. Rows always come from NewRow through
' NewRowFromBuilder, which is why the typed casts hold. InitClass fixes the column order that the
' ItemArray-based add relies on, and InitVars rebinds the cached column fields after a clone or
' rebuild.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaUTFCorporateEventSelectStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaUTFCorporateEventSelectStatusRow)
        
        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked Deleted until AcceptChanges removes
        ''' them. The Browsable(false) attribute only hides the property from designer property
        ''' grids.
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
        ''' The index is passed straight to Rows, so an index below zero or at or beyond Count
        ''' throws rather than returning Nothing. The cast cannot fail, because every row in this
        ''' table is created by NewRowFromBuilder as the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaUTFCorporateEventSelectStatusRow
            Get
                Return CType(Me.Rows(index),paaUTFCorporateEventSelectStatusRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of these four events is raised only from the matching On* override below, after the
        ''' base DataTable has raised its untyped event. Handlers therefore see the typed row and
        ''' the same DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowChanging As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowChanged As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowDeleting As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaUTFCorporateEventSelectStatusRowDeleted As paaUTFCorporateEventSelectStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaUTFCorporateEventSelectStatusRow(ByVal row As paaUTFCorporateEventSelectStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            ' The new row starts detached, holding column defaults.
            Dim rowpaaUTFCorporateEventSelectStatusRow As paaUTFCorporateEventSelectStatusRow = CType(Me.NewRow,paaUTFCorporateEventSelectStatusRow)
            ' The array positions must match the column order built in InitClass. For example,
            ' DECLAREID goes to index 0, TBasis to index 7 and Price to index 19. Reordering
            ' either list would silently put values into the wrong columns or fail type
            ' conversion. Every parameter is a value, so this overload can never leave a Date or
            ' numeric column as DBNull.
            Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, Ratio, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, SettleDate, SettleCurr, Price}
            ' Assigning ItemArray checks each value against its column. A string longer than that
            ' column's MaxLength, such as a three-character qTrnCode, throws before the row is
            ' added.
            rowpaaUTFCorporateEventSelectStatusRow.ItemArray = columnValuesArray
            ' The row joins the table here, which raises the Changing and Changed events with
            ' action Add.
            Me.Rows.Add(rowpaaUTFCorporateEventSelectStatusRow)
            Return rowpaaUTFCorporateEventSelectStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema through CreateInstance, but not the rows. InitVars
            ' then looks the columns up by name on the clone, so the typed column fields refer to
            ' the clone's columns rather than the source table's.
            Dim cln As paaUTFCorporateEventSelectStatusDataTable = CType(MyBase.Clone,paaUTFCorporateEventSelectStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base methods such as Clone and Copy call this to get an instance of this typed class
            ' instead of a plain DataTable.
            Return New paaUTFCorporateEventSelectStatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDECLAREID = New Global.System.Data.DataColumn("DECLAREID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECLAREID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnExecuteDate = New Global.System.Data.DataColumn("ExecuteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnTBasis = New Global.System.Data.DataColumn("TBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnMSTCOUNT = New Global.System.Data.DataColumn("MSTCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTCOUNT)
            Me.columnTRNCOUNT = New Global.System.Data.DataColumn("TRNCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRNCOUNT)
            Me.columnDECSTATUS = New Global.System.Data.DataColumn("DECSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECSTATUS)
            Me.columnSELECTDATE = New Global.System.Data.DataColumn("SELECTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTDATE)
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleCurr = New Global.System.Data.DataColumn("SettleCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            ' MaxLength applies only to the String columns. Remarks gets Integer.MaxValue, so in
            ' practice it has no length limit, while DECSTATUS and SettleCurr accept at most three
            ' characters.
            Me.columnDECLAREID.MaxLength = 20
            Me.columnqStockCode.MaxLength = 20
            Me.columnStockName.MaxLength = 200
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTrnDesc.MaxLength = 30
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDECSTATUS.MaxLength = 3
            Me.columnSettleCurr.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaUTFCorporateEventSelectStatusRow() As paaUTFCorporateEventSelectStatusRow
            Return CType(Me.NewRow,paaUTFCorporateEventSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paaUTFCorporateEventSelectStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaUTFCorporateEventSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paaUTFCorporateEventSelectStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent paaUTFCorporateEventSelectStatusRowChanged(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaUTFCorporateEventSelectStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent paaUTFCorporateEventSelectStatusRowChanging(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers that read its
            ' current column values get an exception. Only its original version is still readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaUTFCorporateEventSelectStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaUTFCorporateEventSelectStatusRowDeleted(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row still holds its current values, which makes this the last point
            ' at which handlers can read them normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaUTFCorporateEventSelectStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaUTFCorporateEventSelectStatusRowDeleting(Me, New paaUTFCorporateEventSelectStatusRowChangeEvent(CType(e.Row,paaUTFCorporateEventSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaUTFCorporateEventSelectStatusRow(ByVal row As paaUTFCorporateEventSelectStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema. Nothing is read from the table instance that calls this.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so the first wildcard may repeat
            ' any number of times, including zero.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard has MinOccurs 1, so exactly one element from the diffgram
            ' namespace is expected after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaUTFCorporateEventSelectStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The set is searched only when it already holds something under the DataSet's target
            ' namespace. Otherwise the schema goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 as the reference bytes. Each
                    ' candidate schema is then serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate, so bytes
                        ' from an earlier, longer schema cannot linger.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without
                        ' comparing bytes. For example, 4096 bytes against 4100 bytes moves
                        ' straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty: the condition itself reads one byte from
                            ' each stream per pass. It stops when s1 is exhausted or the latest
                            ' pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The type is returned
                            ' without adding the schema again, so xs does not receive a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. Adding the schema
            ' makes it available to later calls that look up the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetDataAfterUTFCorpEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetDataAfterUTFCorpEventRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs before TableName is set. InitClass then runs between
            ' BeginInit and EndInit, so column creation happens inside the table's initialization
            ' bracket.
            MyBase.New
            Me.TableName = "sp_GetDataAfterUTFCorpEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from another table; it creates no columns and
            ' copies no rows. The table passed in must belong to a DataSet, because its DataSet is
            ' read here.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values, so matching settings keep following the DataSet. Locales are
            ' compared by their ToString names.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then rebinds the cached column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns its cached DataColumn field, which stays Nothing
                ' until InitClass or InitVars sets it. Indexing a row with this object avoids a
                ' lookup by name string.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column object itself, so callers can read settings such as its
                ' DataType or use it to index rows of this table.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoldingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHolding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrevUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCostSCColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other accessors, this reads the field directly and never looks the
                ' column up by name.
                Return Me.columnTranCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                ' If the columns are rebuilt by any path other than InitClass or InitVars, this
                ' field can go stale, just like the other cached column fields.
                Return Me.columnCostSC
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
