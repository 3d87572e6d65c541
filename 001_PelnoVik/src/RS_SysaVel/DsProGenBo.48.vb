' Defines two strongly typed DataTable classes nested inside the DsProGenBo DataSet, for
' settlement records keyed by an event transaction ID. InitClass creates the columns in a fixed
' order and sets their constraints, and InitVars rebinds the cached column fields after Clone, so
' the typed accessors always point at the owning table's columns. Rows are built through NewRow,
' which calls NewRowFromBuilder, so every row is of the typed row class and the casts elsewhere
' succeed. The row-change overrides run the base handlers first and then raise matching typed
' events. GetTypedTableSchema gives XML serialization a wrapper type and adds the DataSet schema
' to the caller's schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each column accessor returns the field set by InitClass or rebound by InitVars. It
            ''' is Nothing only if InitVars ran on a table that has no column of that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count. Browsable(false) hides it from designer property
            ''' grids so it is not listed beside the column properties.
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
            ''' Casts the untyped row at the index. An index outside 0 to Count-1 throws from the
            ''' row collection before the cast runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTranSettMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must come from this table's
            ''' NewpLorvoVexPositionTranSettMasterDetailSelectRow or NewRow, because the row
            ''' collection rejects a row that belongs to another table. A duplicate qEventTrxID
            ''' breaks the primary-key constraint and throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call; the row that is returned is already in
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal SettleID As String, ByVal SCNetProceed As Decimal, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal AccDate As Date) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Dim rowpLorvoVexPositionTranSettMasterDetailSelectRow As pLorvoVexPositionTranSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' The array order must match the column order in InitClass, because ItemArray
                ' assigns by position: the fifth value, TradeDate, goes to the fifth column.
                ' Reordering parameters or columns would silently put values in the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qFundCode, qStockCode, TradeDate, SettleID, SCNetProceed, SettCurrency, UnitFaceValue, AccDate}
                ' Column rules apply while these values are stored, so input that is too long
                ' fails, e.g. a three-character qTrnCode against its limit of 2.
                rowpLorvoVexPositionTranSettMasterDetailSelectRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTranSettMasterDetailSelectRow)
                Return rowpLorvoVexPositionTranSettMasterDetailSelectRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which the UniqueConstraint in InitClass supplies by
            ''' marking qEventTrxID as the key. The result is Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, but the typed column fields on that instance still need setting.
                Dim cln As pLorvoVexPositionTranSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
                ' Without this step the clone's column accessors would not refer to the clone's
                ' own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table, as in Clone, so the copy
            ''' keeps this typed class and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexPositionTranSettMasterDetailSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing collection and creates nothing. It
            ''' suits tables whose columns already exist, such as clones. A name that is absent
            ''' leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the ten columns in order, and that order fixes each position in ItemArray.
            ''' It then applies the key, nullability and length rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleID = New System.Data.DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSCNetProceed = New System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqEventTrxID relies on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Every column is set to reject DBNull and none gets a default value. A new row
                ' must therefore have all ten values set before it is added, or the add throws.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is counted in characters, so a 20-character transaction ID is rejected
                ' while one of 19 is accepted. The same limit applies to SettleID below.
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
                ' SettCurrency accepts at most three characters.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' The returned row is detached; it takes part in constraints, Find and events only
            ''' after it is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTranSettMasterDetailSelectRow() As pLorvoVexPositionTranSettMasterDetailSelectRow
                Return CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow and the loading paths call this factory, so every row in the table
            ''' is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexPositionTranSettMasterDetailSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it builds typed arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' typed subscribers do. The Nothing check skips allocating the typed event arguments
            ''' when no one is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged but before the change is committed, so an exception
            ''' thrown by a typed handler can stop the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row passed on is in the Deleted state, so its
            ''' current values can no longer be read in the normal way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the table
            ''' with no deleted-row record for a later database update. Calling Delete on the row
            ''' keeps that record.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of optional XML Schema
            ''' elements followed by one required diffgram element, plus fixed attributes naming the
            ''' DataSet namespace and the table type. It also makes sure the caller's schema set
            ''' holds the full DataSet schema exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace value and the serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue (unbounded) let any number of inline
                ' schema elements appear, including none. Lax processing validates them only where
                ' a matching definition exists.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with no MaxOccurs set means exactly one diffgram element, which
                ' holds the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue requires the attribute to carry exactly the DataSet's namespace,
                ' which ties the table type to its DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTranSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, each one is compared
                ' byte for byte with the DataSet schema. Adding an identical one twice would give
                ' duplicate definitions.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the DataSet schema once. s2 is rewritten for each candidate
                        ' schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes, so the length
                            ' check below compares only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length proves the schemas differ, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has an empty body and advances both streams together,
                                ' stopping at the first differing byte or at the end of s1. For
                                ' example, if 500-byte streams differ at byte 200, it stops with
                                ' s1.Position at 200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered.
                                If (s1.Position = s1.Length) Then
                                    ' Returns without adding, leaving the existing copy in the
                                    ' set.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched byte for
                ' byte, so the DataSet schema is added.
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
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' The typed column fields for the second table. The column accessors and row classes
            ''' use them so they do not need to look up columns by name on each access.
            ''' </summary>
            Private columnqSettleID As System.Data.DataColumn
            
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnSettleDate As System.Data.DataColumn
            
            Private columnSettleAmt As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnSettleBankAcc As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table under its fixed name and builds its columns through
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionSettMasterDetailSelect"
                ' BeginInit and EndInit bracket the column setup, so it is finished as one
                ' initialization step before the table is used.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the name and settings of an existing table; no columns or rows are
            ''' copied. The table must belong to a DataSet, because table.DataSet is read without a
            ''' Nothing check and a free-standing table would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so matching settings stay inherited from whichever DataSet
                ' later holds this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
                ' as they are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
