' Defines typed DataTable classes nested in the DsProGenBo DataSet. The first table holds ten
' strongly typed, mostly length-limited columns keyed on qEventTrxID. InitClass builds its columns
' and constraints. InitVars re-binds the cached column fields by name after Clone. Row add, find
' and remove calls go straight to the base Rows collection, and each row-change override forwards
' to a matching typed event after the base handler runs. GetTypedTableSchema supplies an XML
' schema type and registers the DataSet schema only once per schema set. The second table class
' contributes two constructors: a fresh one, and one that copies settings from an existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Returns the cached column that is this table's primary key, set up by InitClass as
            ''' Constraint1. Its values must be non-null, unique and at most 19 characters. After
            ''' Clone the field is re-read by InitVars, so it always names a column of this table
            ''' instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Required string column limited to 2 characters by InitClass; longer values are
            ''' rejected when assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            ''' <summary>
            ''' Required string column limited to 15 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Required string column limited to 50 characters, the widest limit set in this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Required Date column; InitClass sets no length rule on it, only AllowDBNull false.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            ''' <summary>
            ''' Required string column with the same 19-character limit as qEventTrxID, but without
            ''' a uniqueness rule, so many rows may share one value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Required Decimal column, the fifth string-free column in the ItemArray order used by
            ''' the typed Add function (position 7 of 10).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Required string column capped at 3 characters by InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Required Decimal column; like SCNetProceed it has no range check, only a non-null
            ''' rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Required Date column and the last of the ten columns, so it is the final entry of
            ''' every ItemArray built by the typed Add function.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes by position in Rows and casts to the typed row. Casting always succeeds,
            ''' because NewRowFromBuilder makes every row this type. An index outside 0 to Count-1
            ''' makes the underlying collection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTranSettMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Attaches a row created by this table's NewRow or
            ''' NewpLorvoVexPositionTranSettMasterDetailSelectRow. Constraint checks such as
            ''' non-null columns and the unique key run at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. Each parameter is placed by position,
            ''' so the argument order must match the column order added in InitClass. For example,
            ''' TradeDate is the fifth value and lands in the fifth column, TradeDate. A qEventTrxID
            ''' already present makes Rows.Add throw, and the row is then not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal SettleID As String, ByVal SCNetProceed As Decimal, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal AccDate As Date) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Dim rowpLorvoVexPositionTranSettMasterDetailSelectRow As pLorvoVexPositionTranSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' The array order is the only link between parameters and columns; reordering
                ' columns in InitClass without reordering this array would put values into the
                ' wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qFundCode, qStockCode, TradeDate, SettleID, SCNetProceed, SettCurrency, UnitFaceValue, AccDate}
                rowpLorvoVexPositionTranSettMasterDetailSelectRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTranSettMasterDetailSelectRow)
                Return rowpLorvoVexPositionTranSettMasterDetailSelectRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches on the table's primary key, which Constraint1 makes qEventTrxID.
            ''' It returns Nothing when no row has that key, so callers must test the result before
            ''' use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ''' InitVars then re-reads the column fields from the clone's own Columns collection, so
            ''' the typed column properties of the copy resolve to the copy's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexPositionTranSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base Clone so the copy is this typed class rather than a plain
            ''' DataTable; without it the CType in Clone would fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionTranSettMasterDetailSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each cached column by its exact name; a name that differs from the one used
            ''' in InitClass would leave that field Nothing and break its typed property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnAccDate = MyBase.Columns("AccDate")
            End Sub
            
            ''' <summary>
            ''' Builds the schema in a fixed order: ten columns, then the unique key, then the null
            ''' and length rules. The order of the Columns.Add calls sets each column's ordinal,
            ''' which the ItemArray in the typed Add function relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleID = New Global.System.Data.DataColumn("SettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' Passing true marks Constraint1 as the primary key, which is what lets
                ' FindByqEventTrxID use Rows.Find with a single key value.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength on a String column is enforced on assignment, so a 20-character
                ' qEventTrxID is rejected rather than silently truncated.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnTradeDate.AllowDBNull = false
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that already carries this table's columns; it joins the
            ''' table only when passed to an Add method, and all ten columns must be set first
            ''' because none allows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTranSettMasterDetailSelectRow() As pLorvoVexPositionTranSettMasterDetailSelectRow
                Return CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, which is why every row in this table, including
            ''' rows loaded by other code, is the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionTranSettMasterDetailSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so the base machinery creates and
            ''' expects that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so standard RowChanged subscribers see the change
            ''' before the typed event. The Nothing test skips building event arguments when no
            ''' typed handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed; an exception thrown from a typed handler
            ''' propagates back to the code that attempted the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted; the row's current values can no longer be read
            ''' through the typed properties at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row's values are still readable, which makes it the
            ''' place to inspect what is about to be removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once. The row is therefore
            ''' dropped entirely, instead of being left in the Deleted state for a later update to
            ''' see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization. It returns a complex type whose sequence
            ''' allows any content from the XML Schema namespace, then requires one element from the
            ''' DataSet diffgram namespace. Two fixed attributes record the DataSet namespace and
            ''' this table's type name. It also makes sure the schema set xs holds the DataSet's
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the serializable schema compared below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of schema elements
                ' precede the diffgram, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTranSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only if no schema already in xs under the same
                ' target namespace is byte-for-byte identical, so repeated calls do not register
                ' duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is serialized once into s1; each existing schema is
                        ' rewritten into s2, which is emptied first so an earlier, longer schema
                        ' leaves no trailing bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter; only schemas of equal
                            ' size are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition does the work:
                                ' ReadByte advances both streams. For two 500-byte streams that
                                ' first differ at byte 120, the loop stops with s1.Position at
                                ' 121, so the check below fails and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is kept and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return of a matching schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for that namespace or none matched, so the DataSet
                ' schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Sets the table name before building columns. InitClass runs between BeginInit and
            ''' EndInit, so initialization-sensitive work is deferred until the schema is complete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionSettMasterDetailSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and settings from an existing table without copying its columns or
            ''' rows. It reads table.DataSet, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Where they match, this table is left to inherit
                ' the value instead of pinning a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so for example a table using en-GB inside a
                ' DataSet using en-US gets its own Locale set here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
