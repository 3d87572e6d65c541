' Defines strongly typed tables nested in the DsProGenBo data set, where each table's columns are
' fixed and read-only and its rows are exposed under their own row types. A table gets its columns
' either from InitClass when built from scratch or from InitVars, which rebinds the column fields
' by name after cloning or deserialization. NewRow goes through NewRowFromBuilder, so every row
' the table creates already has the typed row class. Each base row-change hook runs first and then
' raises a matching typed event. GetTypedTableSchema describes a table for XML serialization and
' adds the data set's schema to the caller's schema set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
        
        ''' <summary>
        ''' Builds this table's six columns in a fixed order, then applies read-only flags and
        ''' string length limits, so the column positions are Security, Side, Quantity, Account,
        ''' Price, Broker.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created and added immediately, so its position in Columns, and
            ' therefore in any ItemArray, follows the order of these Add calls.
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnSide = New Global.System.Data.DataColumn("Side", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSide)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnBroker = New Global.System.Data.DataColumn("Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            ' A read-only column accepts a value while a row is still detached, but rejects
            ' changes once the row belongs to the table, so rows must be fully filled before they
            ' are added.
            Me.columnSecurity.ReadOnly = true
            Me.columnSecurity.MaxLength = 50
            Me.columnSide.ReadOnly = true
            ' With MaxLength 1, a Side value such as "B" is accepted, while "BS" makes the
            ' assignment throw.
            Me.columnSide.MaxLength = 1
            Me.columnQuantity.ReadOnly = true
            Me.columnAccount.ReadOnly = true
            Me.columnAccount.MaxLength = 50
            Me.columnPrice.ReadOnly = true
            Me.columnBroker.ReadOnly = true
            Me.columnBroker.MaxLength = 7
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it does not join the table until it is
        ''' passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BBG_ZALRORENTranBndEqtCisRow() As sp_BBG_ZALRORENTranBndEqtCisRow
            ' The cast succeeds because NewRow builds its rows through NewRowFromBuilder below.
            Return CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it needs a new row, so every row it creates is the
        ''' typed row class and not a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_BBG_ZALRORENTranBndEqtCisRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it needs arrays of
        ''' this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BBG_ZALRORENTranBndEqtCisRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so DataTable.RowChanged subscribers are notified before
        ''' the typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached, which skips building
            ' the typed event arguments.
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowChanged(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same forwarding as OnRowChanged, but fired before the change is applied, so a handler
        ''' still sees the old values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowChanging(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base deleted notification as the typed deleted event, casting the affected
        ''' row to the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowDeleted(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base deleting notification, raised before the row is marked deleted, as the
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowDeleting(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no pending deletion is left for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table and makes sure the data set's schema is
        ''' present in xs, adding it only when no byte-identical schema with the same target
        ''' namespace is already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A new DsProGenBo is created only to read its namespace and its serializable schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue, read with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, again
            ' with lax validation.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values bind the type to this data set's namespace and to this exact
            ' table class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_BBG_ZALRORENTranBndEqtCisDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set's own schema is what gets compared with, or added to, the caller's set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can be duplicates,
            ' so the byte comparison runs only when that namespace is present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                ' The Try/Finally closes both memory streams whether the method returns early from
                ' inside the loop or falls through.
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set's schema is serialized once into s1, and each candidate is
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Bytes are read only when the two lengths are equal, so a schema of a
                        ' different size is skipped without reading.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops when s1 is
                            ' exhausted or a pair differs; with two 100-byte streams that differ
                            ' at byte 40, the loop stops with s1 at position 41, so the schemas
                            ' are not treated as equal.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Each stream is checked for Nothing before it is closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the data set's
            ' schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_BBG_ZALRORENTranCisDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranCisRow)
        
        ''' <summary>
        ''' These column fields give the typed properties and row accessors direct access to the
        ''' columns; InitClass or InitVars must set them before use.
        ''' </summary>
        Private columnSecurity As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSide As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnBroker As Global.System.Data.DataColumn
        
        Private columnTrade_Date As Global.System.Data.DataColumn
        
        Private columnSettlement_Date As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named sp_BBG_ZALRORENTranCis with all eight columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BBG_ZALRORENTranCis"
            ' InitClass runs between BeginInit and EndInit, so the table's initialization is
            ' finished only after all columns are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns; the column
        ''' fields stay unset until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its data set; otherwise the new table keeps following whatever data set it joins.
            ' The source table must belong to a DataSet, or table.DataSet is Nothing here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data; the base constructor rebuilds the columns, and
        ''' InitVars then points the column fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the column objects themselves, for use in expressions, sorting or binding,
        ''' rather than any row's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSide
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
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Trade_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrade_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Settlement_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlement_Date
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids; the value is simply the
        ''' number of rows in Rows.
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
        ''' Casts the row at the given position to the typed class; an index outside the range of
        ''' Rows throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranCisRow
            Get
                Return CType(Me.Rows(index),sp_BBG_ZALRORENTranCisRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events; Changing and Deleting fire before the base table applies the action,
        ''' Changed and Deleted after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowChanging As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowChanged As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowDeleting As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowDeleted As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, normally from Newsp_BBG_ZALRORENTranCisRow, and fails
        ''' if the row already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_BBG_ZALRORENTranCisRow(ByVal row As sp_BBG_ZALRORENTranCisRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from eight values, adds it, and returns it so the caller can keep a
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_BBG_ZALRORENTranCisRow(ByVal Security As String, ByVal Quantity As Decimal, ByVal Side As String, ByVal Price As Double, ByVal Account As String, ByVal Broker As String, ByVal Trade_Date As Date, ByVal Settlement_Date As Date) As sp_BBG_ZALRORENTranCisRow
            Dim rowsp_BBG_ZALRORENTranCisRow As sp_BBG_ZALRORENTranCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranCisRow)
            ' The array order must match the column order set in InitClass: Security, Quantity,
            ' Side, Price, Account, Broker, Trade Date, Settlement Date.
            Dim columnValuesArray() As Object = New Object() {Security, Quantity, Side, Price, Account, Broker, Trade_Date, Settlement_Date}
            ' Values are set while the row is detached, which the read-only columns allow; an
            ' overlong string, such as a two-character Side, throws here and the row is never
            ' added.
            rowsp_BBG_ZALRORENTranCisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_BBG_ZALRORENTranCisRow)
            Return rowsp_BBG_ZALRORENTranCisRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows; InitVars then binds the clone's column
        ''' fields to the clone's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_BBG_ZALRORENTranCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranCisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base table create instances of this typed class, for example when cloning,
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BBG_ZALRORENTranCisDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name from the current Columns collection; a name with no
        ''' matching column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnBroker = MyBase.Columns("Broker")
            ' The two date columns use names with spaces, "Trade Date" and "Settlement Date", so
            ' lookups must use those exact names and not the field names.
            Me.columnTrade_Date = MyBase.Columns("Trade Date")
            Me.columnSettlement_Date = MyBase.Columns("Settlement Date")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns in the order the value-taking Add overload expects, then sets
        ''' read-only flags and length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnSide = New Global.System.Data.DataColumn("Side", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSide)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnBroker = New Global.System.Data.DataColumn("Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            ' Both date columns hold Date values and get no MaxLength, which applies only to
            ' string columns.
            Me.columnTrade_Date = New Global.System.Data.DataColumn("Trade Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Date)
            Me.columnSettlement_Date = New Global.System.Data.DataColumn("Settlement Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlement_Date)
            ' Every column is read-only, so rows of this table are filled once before being added
            ' and cannot be edited afterwards.
            Me.columnSecurity.ReadOnly = true
            Me.columnSecurity.MaxLength = 50
            Me.columnQuantity.ReadOnly = true
            Me.columnSide.ReadOnly = true
            Me.columnSide.MaxLength = 1
            Me.columnPrice.ReadOnly = true
            Me.columnAccount.ReadOnly = true
            Me.columnAccount.MaxLength = 50
            Me.columnBroker.ReadOnly = true
            ' Broker strings are limited to 7 characters, Security and Account to 50.
            Me.columnBroker.MaxLength = 7
            Me.columnTrade_Date.ReadOnly = true
            Me.columnSettlement_Date.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row to be filled and then passed to
        ''' Addsp_BBG_ZALRORENTranCisRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BBG_ZALRORENTranCisRow() As sp_BBG_ZALRORENTranCisRow
            Return CType(Me.NewRow,sp_BBG_ZALRORENTranCisRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow so that every row this table creates is the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_BBG_ZALRORENTranCisRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BBG_ZALRORENTranCisRow)
        End Function
        
        ''' <summary>
        ''' Base notification first, then the typed Changed event, raised only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BBG_ZALRORENTranCisRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowChanged(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base notification first, then the typed Changing event, raised before the change is
        ''' applied and only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_ZALRORENTranCisRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowChanging(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
