' Defines two strongly typed tables inside the DsProGenUp DataSet. The rebate table gets twelve
' typed columns keyed by a unique, non-null qEventTrxID, and it supplies an XML schema hook that
' registers the DataSet schema with a schema set only once. The sp_BoGenerateValGains table
' declares no columns of its own, so its rows carry no values. Both tables make every row they
' create an instance of their own row class. Each forwards the base row events to typed events
' after the base handlers run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class LorvoVexInterfundRebateDataTable
        Inherits TypedTableBase(Of LorvoVexInterfundRebateRow)
        
        ''' <summary>
        ''' Runs once from the table's construction to create each column in a fixed order, so
        ''' column ordinals and ItemArray positions follow this sequence: qEventTrxID is index 0 and
        ''' KeyInBy is index 11.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' MarketValue, Rebate and Redeem are Decimal, while FDMgr and STMgr are Double, so
            ' arithmetic mixing the two groups needs an explicit conversion under stricter
            ' settings.
            Me.columnMarketValue = New DataColumn("MarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValue)
            Me.columnFDMgr = New DataColumn("FDMgr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFDMgr)
            Me.columnSTMgr = New DataColumn("STMgr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTMgr)
            Me.columnRebate = New DataColumn("Rebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebate)
            Me.columnRedeem = New DataColumn("Redeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeem)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks this constraint as the table's primary key, so adding a row
            ' whose qEventTrxID equals an existing row's raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            ' Together with the unique constraint, every row must hold a distinct, non-null
            ' transaction ID before it can be added to the table.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' String limits are enforced when a value is assigned; for example, a 20-character
            ' qEventTrxID is refused, while one of 19 characters or fewer is accepted.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexInterfundRebateRow() As LorvoVexInterfundRebateRow
            ' Returns a detached row that has this table's schema and column defaults; it is not
            ' in Rows until it is passed to Rows.Add or an Add method.
            Return CType(Me.NewRow,LorvoVexInterfundRebateRow)
        End Function
        
        ''' <summary>
        ''' The DataTable machinery calls this from NewRow and while loading data, passing the
        ''' builder that ties the row to this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes every row the table creates a LorvoVexInterfundRebateRow, which the casts in
            ' NewLorvoVexInterfundRebateRow and the event overrides depend on.
            Return New LorvoVexInterfundRebateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base typed table which row class it holds, so row arrays built by the base
            ' class use LorvoVexInterfundRebateRow.
            Return GetType(LorvoVexInterfundRebateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event see the change
            ' before handlers on the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when at least one handler is attached, which avoids
            ' building an event-args object for nothing.
            If (Not (Me.LorvoVexInterfundRebateRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterfundRebateRowChanged(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown from
            ' either the base or the typed handler stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexInterfundRebateRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterfundRebateRowChanging(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so typed handlers reading
            ' current column values will get an exception; they must read the Original version
            ' instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexInterfundRebateRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterfundRebateRowDeleted(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before the delete is applied, while the row's current values are still
            ' readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexInterfundRebateRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterfundRebateRowDeleting(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexInterfundRebateRow(ByVal row As LorvoVexInterfundRebateRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no deletion is left behind for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider mechanism to describe the table's XML type; it returns a
        ''' complex type and, as a side effect, makes sure the DataSet schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is built only to read its namespace and its serializable
            ' schema; no data from any existing instance is involved.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more inline schema elements, matching a table
            ' serialized together with its schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' holds the row data with its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values tie the XML type to this DataSet's namespace and to this
            ' table class by name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexInterfundRebateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each is compared with the
            ' DataSet schema byte for byte; an identical one means the type can be returned
            ' without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and then compared with each
                    ' candidate that is written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets the one stream be reused for every candidate without
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop is skipped
                        ' for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and stops at the first
                            ' difference; for two 100-byte schemas that differ at byte 40,
                            ' s1.Position stops at 40, which is not 100, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early on a match or an
                    ' exception is thrown while writing schemas.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when xs had nothing for this
            ' namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_BoGenerateValGainsDataTable
        Inherits TypedTableBase(Of sp_BoGenerateValGainsRow)
        
        ''' <summary>
        ''' Builds an empty, standalone table; BeginInit and EndInit around InitClass defer
        ''' initialization checks until setup is finished.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BoGenerateValGains"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Used to wrap an existing untyped table, and expects that table to belong to a
            ' DataSet, since its DataSet properties are read.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's setting; otherwise this table keeps inheriting from
            ' whichever DataSet holds it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two equal cultures held as separate
            ' objects still count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Restores the table from serialized state; the InitVars call here has no body, so
            ' nothing is rebound beyond what base deserialization provides.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoGenerateValGainsRow
            Get
                ' The cast holds because NewRowFromBuilder creates only sp_BoGenerateValGainsRow
                ' instances; an index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),sp_BoGenerateValGainsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events carry the typed row and the action; they are raised from the OnRow
        ''' overrides below only when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoGenerateValGainsRowChanging As sp_BoGenerateValGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoGenerateValGainsRowChanged As sp_BoGenerateValGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoGenerateValGainsRowDeleting As sp_BoGenerateValGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoGenerateValGainsRowDeleted As sp_BoGenerateValGainsRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_BoGenerateValGainsRow(ByVal row As sp_BoGenerateValGainsRow)
            ' The row must come from this table's Newsp_BoGenerateValGainsRow or NewRow and must
            ' not already belong to a table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_BoGenerateValGainsRow() As sp_BoGenerateValGainsRow
            ' Builds and adds a row in one step; with no columns to fill, the value array is
            ' empty.
            Dim rowsp_BoGenerateValGainsRow As sp_BoGenerateValGainsRow = CType(Me.NewRow,sp_BoGenerateValGainsRow)
            ' An array of upper bound -1 has zero elements, so assigning it as ItemArray sets no
            ' column values.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_BoGenerateValGainsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_BoGenerateValGainsRow)
            Return rowsp_BoGenerateValGainsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Base Clone calls CreateInstance, so the result is already this typed table and the
            ' cast succeeds; InitVars is then called on the copy, as in the other constructors.
            Dim cln As sp_BoGenerateValGainsDataTable = CType(MyBase.Clone,sp_BoGenerateValGainsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base class a typed instance whenever it copies the table, as in Clone.
            Return New sp_BoGenerateValGainsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BoGenerateValGainsRow() As sp_BoGenerateValGainsRow
            ' Returns a detached row that is not in Rows until it is added.
            Return CType(Me.NewRow,sp_BoGenerateValGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the base class creates, whether from NewRow or while loading, becomes this
            ' typed row, which keeps the casts in Item and the event overrides valid.
            Return New sp_BoGenerateValGainsRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Lets the base typed table build arrays of the correct row class.
            Return GetType(sp_BoGenerateValGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' As in the rebate table, the base handlers run before the typed ones, and the typed
            ' event fires only when a handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BoGenerateValGainsRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateValGainsRowChanged(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown from a changing handler stops the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BoGenerateValGainsRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateValGainsRowChanging(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The row is already in the Deleted state when this fires, so only its Original
            ' version can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BoGenerateValGainsRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateValGainsRowDeleted(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete is applied, while the row is still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BoGenerateValGainsRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BoGenerateValGainsRowDeleting(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BoGenerateValGainsRow(ByVal row As sp_BoGenerateValGainsRow)
            ' Takes the row out of Rows outright instead of marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
