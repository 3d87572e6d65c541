' Defines part of a typed ADO.NET DataSet, DsProGenBo, with strongly typed tables for a position
' transaction settlement master-detail result and a position settlement master-detail result. The
' first table builds its ten columns with types, length limits and not-null rules, makes
' qEventTrxID a unique primary key, and wraps the generic DataRow add, find, remove and
' change-event calls so callers work with its typed row. Column fields are bound once when the
' table is built and again by name after cloning, so the typed column properties always point at
' the table's own columns. A shared schema method supplies the XML schema used for serialization
' and adds the DataSet schema to the caller's schema set only when an identical one is not already
' there. The second table declares its eleven column fields and two constructors: one builds a
' new, named table, and one copies table-level settings from an existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each column property returns the DataColumn bound in InitClass, or rebound by name
            ''' in InitVars after a clone, so code can use typed column references instead of
            ''' looking columns up by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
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
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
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
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row count is the same as Rows.Count. Browsable(false) hides it from
            ''' designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    ' Casts the generic row at that position to the typed row. An index outside 0
                    ' to Count - 1 fails inside the DataRowCollection indexer before the cast
                    ' runs.
                    Return CType(Me.Rows(index),pLorvoVexPositionTranSettMasterDetailSelectRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Adding a row checks the column rules set in InitClass, so a row with a duplicate
                ' qEventTrxID or a null required column is rejected here.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a typed row in one call. Every column is not-null, so
            ''' every argument must carry a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTranSettMasterDetailSelectRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal SettleID As String, ByVal SCNetProceed As Decimal, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal AccDate As Date) As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' NewRow goes through NewRowFromBuilder below, so the row it returns can be cast
                ' to the typed row.
                Dim rowpLorvoVexPositionTranSettMasterDetailSelectRow As pLorvoVexPositionTranSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' The array order must match the order in which InitClass adds the columns. For
                ' example, the seventh value, SCNetProceed, lands in column index 6.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qFundCode, qStockCode, TradeDate, SettleID, SCNetProceed, SettCurrency, UnitFaceValue, AccDate}
                ' Assigning ItemArray checks each value against its column's type and MaxLength.
                ' For example, a qTrnCode of "ABC" exceeds the limit of 2 and is rejected before
                ' the row joins the table.
                rowpLorvoVexPositionTranSettMasterDetailSelectRow.ItemArray = columnValuesArray
                ' The row is attached only after all of its values are set, so the unique and
                ' not-null checks run against the complete row.
                Me.Rows.Add(rowpLorvoVexPositionTranSettMasterDetailSelectRow)
                Return rowpLorvoVexPositionTranSettMasterDetailSelectRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' Looks up the row through the primary key that InitClass sets on qEventTrxID. It
                ' returns Nothing when no row has that ID.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a fresh instance made by CreateInstance. At
                ' this point the clone's column fields are not yet bound to the clone's own
                ' columns.
                Dim cln As pLorvoVexPositionTranSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
                ' Rebinds the clone's column fields by name. Without this step, the clone's typed
                ' column properties would not refer to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable.Clone and Copy call this method, so clones come back as this typed
                ' table rather than a plain DataTable.
                Return New pLorvoVexPositionTranSettMasterDetailSelectDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Column lookup is by name. These names must match the names used in InitClass, or
                ' the fields are set to Nothing.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order. That order is the order of ItemArray
                ' positions used by the typed add method above.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' The final True makes this unique constraint the table's primary key. That key is
                ' what lets Rows.Find and FindByqEventTrxID work, and it rejects a second row with
                ' the same qEventTrxID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength limits string columns to the given number of characters. For example,
                ' a 20-character qEventTrxID fails, while one of 19 characters is accepted.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' Trade codes are capped at 2 characters, and settlement IDs below are capped at
                ' 19 characters, the same limit as qEventTrxID.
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
                ' Settlement currency is limited to 3 characters. Date and decimal columns get no
                ' MaxLength because it applies only to string columns.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTranSettMasterDetailSelectRow() As pLorvoVexPositionTranSettMasterDetailSelectRow
                ' NewRow returns a detached row. The caller must still add it to the table for it
                ' to count or be found.
                Return CType(Me.NewRow,pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The DataTable infrastructure calls this whenever it makes a row, so every row in
                ' this table is the typed row class.
                Return New pLorvoVexPositionTranSettMasterDetailSelectRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the DataTable base, which uses it when it creates
                ' row arrays.
                Return GetType(pLorvoVexPositionTranSettMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the standard RowChanged event fires before the
                ' typed event below.
                MyBase.OnRowChanged(e)
                ' Wraps the row, cast to the typed row, and the action, such as Add or Change,
                ' into the typed event arguments. Any row reaching this table is typed because of
                ' NewRowFromBuilder.
                RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed. A handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after deletion. The row is marked deleted, so reading its current values
                ' can fail.
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexPositionTranSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionTranSettMasterDetailSelectRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTranSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow)
                ' Rows.Remove detaches the row outright, rather than marking it deleted for a
                ' later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Used through XmlSchemaProvider to describe this table to XML serialization. It
            ''' returns a complex type that allows any XML Schema content followed by a DiffGram
            ''' element, and it ensures the DataSet's schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance supplies both the DataSet namespace and the
                ' DataSet's serializable schema used below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue mean zero or more schema elements may
                ' appear, without limit.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates this content only where a matching schema is known, and
                ' accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The DiffGram element must occur at least once. It carries the table's row data
                ' together with each row's change state.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes tie the serialized data to this DataSet's namespace and to this
                ' specific table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTranSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what other tables' schemas also point to. It must be added
                ' to xs at most once for its target namespace content.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for that namespace, each one is compared byte for
                ' byte with this schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet schema's bytes once. s2 is refilled for each
                        ' candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears bytes left over from the previous candidate, so
                            ' a shorter schema is never compared with stale trailing data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte comparison is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 ends.
                                ' For example, with two 500-byte streams that differ at the tenth
                                ' byte, the loop stops with Position at 10. That is not 500, so
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and the method returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early return of a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, either because none existed for the
                ' namespace or because every candidate differed.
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
            ''' Each field holds one of this table's column objects, just as the first table's
            ''' column fields do.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New creates an empty table. The name and columns are then set here rather
                ' than by the base class.
                MyBase.New
                ' The table name fixes which DataSet table and XML element this typed table
                ' corresponds to.
                Me.TableName = "pLorvoVexPositionSettMasterDetailSelect"
                ' BeginInit and EndInit bracket column and constraint setup, so the DataTable
                ' applies them together when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when it differs from the DataSet's setting, so a
                ' table that follows its DataSet keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, such as "en-US", and the value is copied
                ' only when the table overrides the DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is likewise copied only when the table has its own, so it
                ' otherwise keeps following the DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because these values have
                ' no DataSet-level setting to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
