' Defines, inside the DsProGenBo typed DataSet, two typed tables of trade rows. One has Security,
' Side, Quantity, Account, Price and Broker columns; the other adds Trade Date and Settlement Date
' and uses a different column order. Each table builds its columns in InitClass. InitVars rebinds
' the column fields by name after deserialization or cloning, so the fields point at the table's
' current columns. Rows are created through NewRowFromBuilder as the table's own row type, and row
' events are re-raised as typed events after the base handling. GetTypedTableSchema supplies the
' XML schema type for a table serialized on its own, and adds the dataset schema to the caller's
' set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
        Inherits TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
        
        ''' <summary>
        ''' Each column is added to the base collection right after it is created, so its index is
        ''' its creation position: Security is 0 and Broker is 5. This must run only once per table
        ''' instance, because a second call would add column names that already exist, and the
        ''' column collection rejects duplicates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' This table's columns are in the order Security, Side, Quantity, Account, Price,
            ' Broker. The order differs from sp_BBG_ZALRORENTranCisDataTable, so positional values
            ' cannot be shared between the two tables.
            columnSecurity = New DataColumn("Security", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnSecurity)
            columnSide = New DataColumn("Side", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnSide)
            columnQuantity = New DataColumn("Quantity", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnQuantity)
            columnAccount = New DataColumn("Account", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnAccount)
            columnPrice = New DataColumn("Price", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnPrice)
            columnBroker = New DataColumn("Broker", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(columnBroker)
            ' All six columns are read-only, and the string columns are capped by MaxLength. Side
            ' takes one character, Broker at most 7, and Security and Account at most 50, so a
            ' Side of "BS" is rejected with an exception rather than truncated. Quantity and Price
            ' are numeric and have no length limit.
            Me.columnSecurity.ReadOnly = true
            Me.columnSecurity.MaxLength = 50
            Me.columnSide.ReadOnly = true
            Me.columnSide.MaxLength = 1
            Me.columnQuantity.ReadOnly = true
            Me.columnAccount.ReadOnly = true
            Me.columnAccount.MaxLength = 50
            Me.columnPrice.ReadOnly = true
            Me.columnBroker.ReadOnly = true
            Me.columnBroker.MaxLength = 7
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BBG_ZALRORENTranBndEqtCisRow() As sp_BBG_ZALRORENTranBndEqtCisRow
            ' The cast holds because NewRow builds the row through NewRowFromBuilder below. The
            ' row comes back detached and is not counted in Rows until it is added.
            Return CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base row-creation machinery calls this for every row the table builds, which is
            ' why the typed casts in the event overrides succeed.
            Return New sp_BBG_ZALRORENTranBndEqtCisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BBG_ZALRORENTranBndEqtCisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event fires before the typed
            ' one. The check on the hidden event field skips building the typed argument object
            ' when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowChanged(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowChanging(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowDeletedEvent) Is Nothing) Then
                ' On delete, e.Row is the row being deleted and e.Action is passed through
                ' unchanged, so typed handlers see the same row and action as untyped ones.
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowDeleted(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BBG_ZALRORENTranBndEqtCisRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranBndEqtCisRowDeleting(Me, New sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranBndEqtCisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
            ' DataRowCollection.Remove takes the row out of the table at once rather than marking
            ' it Deleted, so no pending delete remains for a later update. Passing a row that is
            ' not in this table raises an exception.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type the XML serializer uses for this table. It holds a sequence
            ' of XML Schema content followed by diffgram content, plus two fixed attributes giving
            ' the dataset namespace and the table type name. The same type object is returned
            ' whether or not xs gains the dataset schema; only the side effect on xs differs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. No data from any existing dataset is involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum. Together with
            ' MinOccurs 0, the schema element may appear any number of times, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required by MinOccurs 1, and MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_BBG_ZALRORENTranBndEqtCisDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds schemas for the dataset's
            ' target namespace. Otherwise control falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is then written
                    ' into s2 and compared with it as bytes, so two schemas count as equal only if
                    ' they serialize identically.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace returns every schema in the set that has that
                    ' target namespace, so more than one candidate may be compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied first. Without this,
                        ' bytes from an earlier candidate would stay in the stream and the length
                        ' check would compare the wrong totals.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared before any bytes are read. For a 900-byte dataset
                        ' schema and an 880-byte candidate, the byte loop is skipped and the next
                        ' candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream inside the condition, so
                            ' both positions advance in step and the empty loop body is enough.
                            ' The loop stops at the end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the method returns
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the Try, including
                    ' the early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when xs has no schema for the namespace or no candidate
            ' matched, so the dataset schema is added here.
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
        Inherits TypedTableBase(Of sp_BBG_ZALRORENTranCisRow)
        
        ''' <summary>
        ''' The eight column fields are set at two points. InitClass creates the columns and stores
        ''' them, and InitVars looks them up again by name after deserialization or cloning. The
        ''' typed column properties return whatever these fields hold.
        ''' </summary>
        Private columnSecurity As DataColumn
        
        Private columnQuantity As DataColumn
        
        Private columnSide As DataColumn
        
        Private columnPrice As DataColumn
        
        Private columnAccount As DataColumn
        
        Private columnBroker As DataColumn
        
        ''' <summary>
        ''' The field names use underscores, but the columns they hold are named "Trade Date" and
        ''' "Settlement Date" with spaces. InitClass and InitVars must both use the spaced names.
        ''' </summary>
        Private columnTrade_Date As DataColumn
        
        Private columnSettlement_Date As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name set here is the name used for the table's XML element and for lookups
            ' by name in a dataset's table collection.
            Me.TableName = "sp_BBG_ZALRORENTranCis"
            ' InitClass runs between BeginInit and EndInit, the ISupportInitialize pair, so all
            ' eight columns are in place before initialization ends.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's. A table that inherits a setting therefore keeps inheriting it instead of
            ' freezing the current value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SideColumn() As DataColumn
            Get
                Return Me.columnSide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountColumn() As DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerColumn() As DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Trade_DateColumn() As DataColumn
            Get
                Return Me.columnTrade_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Settlement_DateColumn() As DataColumn
            Get
                Return Me.columnSettlement_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                ' Browsable(false) keeps this property out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranCisRow
            Get
                ' An index outside 0 to Count - 1 raises an exception from the row collection.
                Return CType(Me.Rows(index),sp_BBG_ZALRORENTranCisRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowChanging As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowChanged As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowDeleting As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranCisRowDeleted As sp_BBG_ZALRORENTranCisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_BBG_ZALRORENTranCisRow(ByVal row As sp_BBG_ZALRORENTranCisRow)
            ' The row must come from this table and must not already be in a table. Rows.Add
            ' raises RowChanging and RowChanged, which the overrides below turn into typed events.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_BBG_ZALRORENTranCisRow(ByVal Security As String, ByVal Quantity As Decimal, ByVal Side As String, ByVal Price As Double, ByVal Account As String, ByVal Broker As String, ByVal Trade_Date As Date, ByVal Settlement_Date As Date) As sp_BBG_ZALRORENTranCisRow
            Dim rowsp_BBG_ZALRORENTranCisRow As sp_BBG_ZALRORENTranCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranCisRow)
            ' The array order must follow the column order from InitClass, not the parameter order
            ' of any other table. Position 0 is Security, then Quantity, Side, Price, Account,
            ' Broker, Trade Date and Settlement Date. For example, "ABC", 100D, "B", 12.5, "ACC1",
            ' "BRK" and two dates fill the row in that order. A Side of two characters is rejected
            ' by its MaxLength of 1.
            Dim columnValuesArray() As Object = New Object() {Security, Quantity, Side, Price, Account, Broker, Trade_Date, Settlement_Date}
            rowsp_BBG_ZALRORENTranCisRow.ItemArray = columnValuesArray
            ' Only after this Add does the row count toward Count, and the typed change events
            ' fire from this call.
            Me.Rows.Add(rowsp_BBG_ZALRORENTranCisRow)
            Return rowsp_BBG_ZALRORENTranCisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and then sets up its columns.
            ' InitVars rebinds the copy's fields by name so they refer to columns in the copy's
            ' own collection.
            Dim cln As sp_BBG_ZALRORENTranCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranCisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new empty table of the same type, as Clone
            ' does. The parameterless constructor runs InitClass, so the instance starts with all
            ' eight columns.
            Return New sp_BBG_ZALRORENTranCisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looking up a name that is not in the collection returns Nothing. A name here that
            ' differs from the one in InitClass would leave that field Nothing, and its column
            ' property would return Nothing.
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnBroker = MyBase.Columns("Broker")
            Me.columnTrade_Date = MyBase.Columns("Trade Date")
            Me.columnSettlement_Date = MyBase.Columns("Settlement Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order Security, Quantity, Side, Price, Account, Broker,
            ' Trade Date, Settlement Date. That order fixes the positions used by the ItemArray in
            ' Addsp_BBG_ZALRORENTranCisRow.
            Me.columnSecurity = New DataColumn("Security", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnQuantity = New DataColumn("Quantity", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnSide = New DataColumn("Side", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSide)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnAccount = New DataColumn("Account", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnBroker = New DataColumn("Broker", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            Me.columnTrade_Date = New DataColumn("Trade Date", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Date)
            Me.columnSettlement_Date = New DataColumn("Settlement Date", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlement_Date)
            ' Every column is ReadOnly, so a value cannot be changed through the column once the
            ' row is in the table. The values are set when the row is created, as
            ' Addsp_BBG_ZALRORENTranCisRow does.
            Me.columnSecurity.ReadOnly = true
            ' MaxLength applies only to the string columns: Security and Account allow at most 50
            ' characters, Side at most 1 and Broker at most 7. The Decimal, Double and Date
            ' columns have no length limit.
            Me.columnSecurity.MaxLength = 50
            Me.columnQuantity.ReadOnly = true
            Me.columnSide.ReadOnly = true
            Me.columnSide.MaxLength = 1
            Me.columnPrice.ReadOnly = true
            Me.columnAccount.ReadOnly = true
            Me.columnAccount.MaxLength = 50
            Me.columnBroker.ReadOnly = true
            Me.columnBroker.MaxLength = 7
            Me.columnTrade_Date.ReadOnly = true
            Me.columnSettlement_Date.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BBG_ZALRORENTranCisRow() As sp_BBG_ZALRORENTranCisRow
            ' The returned row is detached and shares this table's columns. It joins Rows only
            ' when passed to Addsp_BBG_ZALRORENTranCisRow(row) or Rows.Add.
            Return CType(Me.NewRow,sp_BBG_ZALRORENTranCisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a sp_BBG_ZALRORENTranCisRow. This is what makes the casts
            ' in the indexer and the event handlers valid.
            Return New sp_BBG_ZALRORENTranCisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BBG_ZALRORENTranCisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' sp_BBG_ZALRORENTranCisRowChangedEvent is the backing delegate VB creates for the
            ' event declared above. The base call raises the untyped RowChanged event first, and
            ' the typed argument object is built only when a typed handler is attached.
            If (Not (Me.sp_BBG_ZALRORENTranCisRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowChanged(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing events run before the change is committed, so an exception thrown from a
            ' typed RowChanging handler can stop the operation that triggered it, such as
            ' Rows.Add.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_ZALRORENTranCisRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCisRowChanging(Me, New sp_BBG_ZALRORENTranCisRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCisRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
