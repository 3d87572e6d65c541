' Defines two strongly typed tables nested in a DataSet. One holds per-fund rows keyed by a fund
' code, with a name, a currency, a pool code and four decimal amounts. The other holds per-fund
' buffer settings: a percentage, an absolute amount, an entry date and an entry user. Each table
' builds its columns and keeps typed references to them in fields, which InitVars binds again
' after cloning or deserialization. Rows can be added ready-made or from positional values, found
' by the fund-code key, and base row change or delete notifications are raised again as typed
' events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GenCashPoolFundComponentDataTable
            Inherits TypedTableBase(Of sp_GenCashPoolFundComponentRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base deletion handling has run, carrying the
            ''' deleted row cast to the typed row class together with the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowDeleted As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier, normally by Newsp_GenCashPoolFundComponentRow. A row that
            ''' already belongs to a table is rejected by the row collection, and the key
            ''' constraints are checked here rather than when the row was created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, then returns it so the caller can
            ''' keep a reference to the new row without searching for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashPoolFundComponentRow( _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal qCurrency As String,  _
                        ByVal qCPCode As String,  _
                        ByVal GLBankBalance As Decimal,  _
                        ByVal Inflow As Decimal,  _
                        ByVal Outflow As Decimal,  _
                        ByVal MarketValueSC As Decimal) As sp_GenCashPoolFundComponentRow
                Dim rowsp_GenCashPoolFundComponentRow As sp_GenCashPoolFundComponentRow = CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
                ' The array is positional, so its order must match the column order built in
                ' InitClass, from qFundCode through MarketValueSC. A reorder in either place would
                ' shift values into the wrong columns, or fail where a string lands in a Decimal
                ' column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qCurrency, qCPCode, GLBankBalance, Inflow, Outflow, MarketValueSC}
                ' The values are set while the row is still detached. The unique, non-null
                ' fund-code rule is therefore enforced only by the Rows.Add that follows.
                rowsp_GenCashPoolFundComponentRow.ItemArray = columnValuesArray
                ' A Nothing fund code, or one already present in the table, makes this add throw.
                ' In that case the row is not attached and nothing is returned.
                Me.Rows.Add(rowsp_GenCashPoolFundComponentRow)
                Return rowsp_GenCashPoolFundComponentRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As sp_GenCashPoolFundComponentRow
                ' The key is wrapped in a one-element array because the primary key is the single
                ' qFundCode column. The call returns Nothing when no row has that code, e.g.
                ' FindByqFundCode on a code never added.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),sp_GenCashPoolFundComponentRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and it builds the new table
                ' through CreateInstance, so this cast to the typed class holds. InitVars must
                ' then point the column fields at the clone's own columns, or they would keep
                ' referring to the original table's columns.
                Dim cln As sp_GenCashPoolFundComponentDataTable = CType(MyBase.Clone,sp_GenCashPoolFundComponentDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base class create a typed instance instead of a plain DataTable
                ' whenever it needs a fresh empty table, as in Clone.
                Return New sp_GenCashPoolFundComponentDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by name. The name indexer returns Nothing for an absent
                ' name, so a renamed column leaves its field as Nothing instead of failing here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqCurrency = MyBase.Columns("qCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and that order is what the positional Add
                ' overload and ItemArray rely on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqCurrency = New DataColumn("qCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrency)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnInflow = New DataColumn("Inflow", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New DataColumn("Outflow", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                ' The final True makes this unique constraint the table's primary key on
                ' qFundCode, which is what lets Rows.Find in FindByqFundCode work.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                ' The fund code must be present, unique and at most 15 characters long; these
                ' three settings together form the key rule.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                Me.columnqFundCode.MaxLength = 15
                ' Every column except the fund code is marked read-only with its own length limit:
                ' 350 for the name, 3 for the currency and 20 for the pool code. Rows already in
                ' the table reject edits to these values.
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnqCurrency.ReadOnly = true
                Me.columnqCurrency.MaxLength = 3
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
                Me.columnMarketValueSC.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashPoolFundComponentRow() As sp_GenCashPoolFundComponentRow
                ' Returns a detached row with this table's columns. It joins the table only when
                ' passed to Addsp_GenCashPoolFundComponentRow.
                Return CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this to construct rows, which is why the casts of NewRow results to
                ' the typed row class in this class succeed.
                Return New sp_GenCashPoolFundComponentRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, so that row arrays it creates use
                ' the typed class.
                Return GetType(sp_GenCashPoolFundComponentRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so handlers on the plain DataTable RowChanged event
                ' see the change before the typed event fires. The Nothing check skips building
                ' the typed event arguments when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanged(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but before the change is committed, so a typed
                ' handler that throws here can stop the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanging(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same base-then-typed order for completed deletions.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleted(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same base-then-typed order for deletions still in progress.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleting(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                ' Removes the row from the collection outright, leaving it detached, instead of
                ' marking it Deleted. No pending delete stays behind for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when this table is serialized on its own. It
                ' also registers the DataSet's schema in the supplied set unless an identical one
                ' is already there.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is built only to read its namespace and its serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' Allows any number of elements, from zero up, in the XML Schema namespace, so an
                ' inline schema can travel with the data; their contents are validated only where
                ' a definition is known.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the DataSet DiffGram namespace, which carries
                ' the row data together with its change state.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the typed table class
                ' name, so that a reader can match the payload to this table type.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashPoolFundComponentDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already holds schemas with the
                ' same target namespace; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1 and serves as the reference for
                        ' every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so bytes left from a longer
                            ' earlier schema cannot remain in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams together and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, e.g. two 2,000-byte
                                ' schemas equal throughout, so the set already holds this schema
                                ' and adding it again is avoided. A mismatch at byte 150 leaves
                                ' the position short of the length, and the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from the loop or falls through after it.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte; the
                ' DataSet schema is then added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshBufferSettingCalsavoDataTable
            Inherits TypedTableBase(Of FoCshBufferSettingCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty table named FoCshBufferSettingCalsavo. Columns and constraints are
            ''' created between BeginInit and EndInit, so the table's initialization is completed by
            ''' EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCshBufferSettingCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a typed shell that takes its settings from an existing table, but no
            ''' columns. The source table must belong to a DataSet, because its DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning DataSet's values; otherwise the new table keeps its default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two locales with the same name
                ' count as equal.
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
            ''' Used during deserialization. The base constructor restores the columns from the
            ''' serialized data, and InitVars then binds the typed column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns the field set by InitClass or InitVars. It is Nothing if InitVars
                    ' found no column of that name.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BufferPercentageColumn() As DataColumn
                Get
                    Return Me.columnBufferPercentage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BufferAbsoluteColumn() As DataColumn
                Get
                    Return Me.columnBufferAbsolute
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in the row collection, which includes rows marked Deleted
                    ' until their changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshBufferSettingCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast relies on NewRowFromBuilder
                    ' having made every row a typed one.
                    Return CType(Me.Rows(index),FoCshBufferSettingCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events follow the same pattern as the first table: changing and
            ''' deleting fire before the base table commits, changed and deleted after.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowChanging As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowChanged As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowDeleting As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowDeleted As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made from this table's NewRow. A duplicate or missing fund code is
            ''' rejected here by the key rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The argument order sets the column positions: fund code, percentage as Double,
            ''' absolute amount as Decimal, entry date, entry user. It must stay aligned with the
            ''' table's column order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCshBufferSettingCalsavoRow(ByVal qFundCode As String, ByVal BufferPercentage As Double, ByVal BufferAbsolute As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshBufferSettingCalsavoRow
                Dim rowFoCshBufferSettingCalsavoRow As FoCshBufferSettingCalsavoRow = CType(Me.NewRow,FoCshBufferSettingCalsavoRow)
                ' The positional array follows the same order as the parameters, so the columns
                ' must stay in that order for each value to land in the right column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, BufferPercentage, BufferAbsolute, KeyInDate, KeyInBy}
                rowFoCshBufferSettingCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoCshBufferSettingCalsavoRow)
                Return rowFoCshBufferSettingCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As FoCshBufferSettingCalsavoRow
                ' Looks up a row by its single fund-code key. Returns Nothing when no row has that
                ' code.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),FoCshBufferSettingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As in the first table, InitVars binds the clone's own columns after the base
                ' copies the schema.
                Dim cln As FoCshBufferSettingCalsavoDataTable = CType(MyBase.Clone,FoCshBufferSettingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by Clone and similar base operations, so that copies are created as this
                ' typed table and not as a plain DataTable.
                Return New FoCshBufferSettingCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each typed column field by name; any name missing from the table leaves
                ' its field as Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBufferPercentage = MyBase.Columns("BufferPercentage")
                Me.columnBufferAbsolute = MyBase.Columns("BufferAbsolute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
