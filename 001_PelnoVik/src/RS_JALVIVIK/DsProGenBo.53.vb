' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet. The first holds
' trade-to-settlement detail rows keyed by qEventTrxID; the second holds settlement records with
' their own column set. Each table builds its columns and rules once and keeps the DataColumn
' objects in fields, and the Column properties hand those fields out so callers reach columns
' without lookups by name. Rows are created through NewRowFromBuilder, so every row in a table is
' its typed row class, and the row-change overrides rely on that when they cast rows for the typed
' events. Clone re-binds the cached fields with InitVars, and GetTypedTableSchema builds the XML
' schema type requested for XML serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each Column property returns the DataColumn cached in a field by InitClass or
            ''' InitVars. The reference is correct only while the table keeps that column, and on a
            ''' clone only after InitVars has run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' qStockCode allows up to 50 characters, the widest string limit set in
                    ' InitClass.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As DataColumn
                Get
                    ' SettleID is a required string capped at 19 characters, the same limit as
                    ' qEventTrxID.
                    Return Me.columnSettleID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    ' SettCurrency is capped at 3 characters, so a longer currency value is
                    ' rejected on assignment.
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids. The count includes rows marked
            ''' Deleted that stay in Rows until changes are accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at a zero-based position. An index outside 0 to Count-1 throws from
            ''' Rows rather than returning Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTranSettMasterDetailSelectRow)
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' The row must be detached and built by this table, for example by
                ' NewpLorvoVexPositionTranSettMasterDetailSelectRow. Adding a row that already
                ' belongs to a table throws, and the table's constraints are checked here.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal SettleID As String, ByVal SCNetProceed As Decimal, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal AccDate As Date) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Dim rowpLorvoVexPositionTranSettMasterDetailSelectRow As pLorvoVexPositionTranSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Values are listed in the same order that InitClass adds columns, because
                ' ItemArray assigns by position. For example, the fifth entry, TradeDate, lands in
                ' the fifth column, which is DateTime. Reordering either list puts values in the
                ' wrong columns or makes their conversion fail.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qFundCode, qStockCode, TradeDate, SettleID, SCNetProceed, SettCurrency, UnitFaceValue, AccDate}
                rowpLorvoVexPositionTranSettMasterDetailSelectRow.ItemArray = columnValuesArray
                ' Adding runs the table's constraints. A second row with an existing qEventTrxID
                ' raises a ConstraintException. A Nothing string leaves its column null, which
                ' breaks that column's AllowDBNull rule.
                Me.Rows.Add(rowpLorvoVexPositionTranSettMasterDetailSelectRow)
                Return rowpLorvoVexPositionTranSettMasterDetailSelectRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' Find searches by the primary key set through Constraint1 in InitClass. It
                ' returns Nothing when no row has that qEventTrxID, so callers must test the
                ' result.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a fresh instance from CreateInstance but not
                ' this class's column fields. InitVars must therefore run before any Column
                ' property is used on the copy. Rows are not copied.
                Dim cln As pLorvoVexPositionTranSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs an empty table of the same kind, as
                ' Clone does. Returning the typed class is what lets the cast in Clone succeed.
                Return New pLorvoVexPositionTranSettMasterDetailSelectDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Re-binds each field to the existing column with that name. A name missing from
                ' Columns leaves its field Nothing.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that ItemArray positions follow. The Element
                ' mapping writes each value as a child element in XML.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleID = New DataColumn("SettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnAccDate = New DataColumn("AccDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' The true argument makes qEventTrxID the primary key, which FindByqEventTrxID
                ' needs. Duplicate IDs are then rejected when rows are added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String lengths are capped per column. A 20-character qEventTrxID exceeds the 19
                ' allowed here and is rejected.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode holds at most 2 characters, so a 3-character code fails.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' Every column in this table disallows DBNull, so a row is valid only with all ten
                ' values supplied.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTranSettMasterDetailSelectRow() As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' The new row is detached and empty. It joins the table only when passed to the
                ' Add subroutine or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow and every row the table creates a
                ' pLorvoVexPositionTranSettMasterDetailSelectRow, which the casts in Item, the Add
                ' function and the event handlers rely on.
                Return New pLorvoVexPositionTranSettMasterDetailSelectRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row class to use when it creates typed row arrays.
                Return GetType(pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so ordinary RowChanged handlers see the change before
                ' the typed event. The typed event is raised only when a handler is attached, and
                ' the cast of e.Row holds because NewRowFromBuilder makes every row typed.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowChanging, which fires before the proposed change takes
                ' effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row is marked deleted. Reading its current values then
                ' throws, so typed handlers must check RowState or read the original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row is marked, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTranSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Rows.Remove deletes and detaches the row at once. Unlike row.Delete, it leaves
                ' no Deleted row for an adapter to send to a database.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is zero or more elements from the XML Schema
                ' namespace followed by one element from the diffgram namespace. Both are
                ' processed laxly.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A separate DsProGenBo is created only to read its namespace and serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of schema elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' With MinOccurs 1 and the default MaxOccurs of 1, exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tie the serialized content to
                ' this DataSet and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTranSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for the DataSet's target namespace, each one is
                ' compared byte for byte with the DataSet schema so that a duplicate is not added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2, so each candidate schema is written into a
                            ' clean stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so schemas of different sizes, such as
                            ' 1200 against 1180 bytes, are skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops at the
                                ' end of s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the set is left
                                ' unchanged and the type is returned.
                                If (s1.Position = s1.Length) Then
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
                ' Reached when no equal schema was found or none existed for the namespace, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' These fields cache this table's DataColumn objects. qEventTrxID, qFundCode, qTrnCode
            ''' and AccDate share names with columns of the table above but belong to this table
            ''' only.
            ''' </summary>
            Private columnqSettleID As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnSettleAmt As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnSettleBankAcc As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnAccDate As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass, so columns and constraints are built under
                ' the final name. BeginInit and EndInit bracket that setup, and work deferred by
                ' BeginInit is completed in EndInit.
                MyBase.New
                Me.TableName = "pLorvoVexPositionSettMasterDetailSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies only table-level settings from an existing table, not its columns or
                ' rows. The table must belong to a DataSet, because that DataSet's settings are
                ' read.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's, so otherwise this table keeps following the DataSet's values.
                ' Locales are compared by their names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Typed versions of the row-change events. Their handlers receive
            ''' pLorvoVexPositionSettMasterDetailSelectRow instances instead of plain DataRow
            ''' objects.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanging As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanged As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            ''' <summary>
            ''' As with the table above, Deleting belongs to the moment before a row is marked
            ''' deleted and Deleted to the moment after.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleting As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleted As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
