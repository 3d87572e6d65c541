' Partial strongly typed DataSet whose nested tables hold rows returned by stored procedures. The
' first table creates its seven columns (qFundCode through qInvType) in InitClass and keeps a
' field for each one. After a clone or deserialization, InitVars looks those fields up again by
' name. Rows come from NewRowFromBuilder, so each row is the typed row class, and the overridden
' row hooks pass the base DataTable notifications on as typed events only when a handler is
' attached. GetTypedTableSchema supplies the XML schema type for serialization and adds the
' DataSet schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
        Inherits TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
        
        ''' <summary>
        ''' Returns the DataColumn object held in the field that InitClass or InitVars sets, not a
        ''' cell value; pass it to a row's indexer or read its metadata from it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                ' Same pattern as the other column accessors; the column holds String values of up
                ' to 100 characters, as InitClass sets.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                ' The column is typed Date, so assigning text that cannot convert to a date fails
                ' when the value is set.
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                ' The column holds Double values; no MaxLength applies because MaxLength only
                ' constrains string columns.
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows that are marked Deleted but not yet accepted, so the
                ' figure can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMstDistinctByFundStockMasterIDRow
            Get
                ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                ' always builds the typed row class; an index outside 0 to Count-1 throws from the
                ' row collection.
                Return CType(Me.Rows(index),sp_GetMstDistinctByFundStockMasterIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is applied, carrying the typed row and the
        ''' DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowChanging As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after an add, change, commit or rollback has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowChanged As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowDeleting As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted; its values can then only be
        ''' read through the Original version.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowDeleted As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetMstDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow)
            ' The row must come from this table's NewRow and be detached; a row that already
            ' belongs to a table makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetMstDistinctByFundStockMasterIDRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal ParcelID As String, ByVal MaturityDate As Date, ByVal PurchaseYTM As Double, ByVal qInvType As String) As sp_GetMstDistinctByFundStockMasterIDRow
            Dim rowsp_GetMstDistinctByFundStockMasterIDRow As sp_GetMstDistinctByFundStockMasterIDRow = CType(Me.NewRow,sp_GetMstDistinctByFundStockMasterIDRow)
            ' The order of the array must match the order in which InitClass adds the columns, for
            ' example ("F1","S1","M1","P1",someDate,4.5,"B") places 4.5 at index 5, which is
            ' PurchaseYTM; a string longer than its column's MaxLength throws when it is assigned.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qMasterID, ParcelID, MaturityDate, PurchaseYTM, qInvType}
            ' Values are filled in before Rows.Add, so handlers of the add events already see a
            ' complete row.
            rowsp_GetMstDistinctByFundStockMasterIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetMstDistinctByFundStockMasterIDRow)
            Return rowsp_GetMstDistinctByFundStockMasterIDRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the schema into an instance made by CreateInstance; InitVars
            ' then points the clone's column fields at the clone's own columns instead of this
            ' table's.
            Dim cln As sp_GetMstDistinctByFundStockMasterIDDataTable = CType(MyBase.Clone,sp_GetMstDistinctByFundStockMasterIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a fresh table of the same type, so Clone
            ' and Copy return this typed class.
            Return New sp_GetMstDistinctByFundStockMasterIDDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an unknown name, so if a column is missing after
            ' deserialization, its field and accessor yield Nothing rather than throwing here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnqInvType = MyBase.Columns("qInvType")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element when the table is
            ' written as XML.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            ' MaturityDate and PurchaseYTM are value-typed columns; an empty cell still holds
            ' DBNull, not a default date or zero.
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            ' MaxLength limits are enforced on assignment, for example a 16-character qFundCode
            ' exceeds the limit of 15 and throws an ArgumentException.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqMasterID.MaxLength = 100
            Me.columnParcelID.MaxLength = 50
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetMstDistinctByFundStockMasterIDRow() As sp_GetMstDistinctByFundStockMasterIDRow
            ' The returned row is detached and has no values yet; it joins the table only when it
            ' is passed to Addsp_GetMstDistinctByFundStockMasterIDRow or Rows.Add.
            Return CType(Me.NewRow,sp_GetMstDistinctByFundStockMasterIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow and by loading, so every row that the table creates is of
            ' the typed row class.
            Return New sp_GetMstDistinctByFundStockMasterIDRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells TypedTableBase which row type to expect and enumerate.
            Return GetType(sp_GetMstDistinctByFundStockMasterIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable subscribers are notified before the
            ' typed event; the typed argument object is created only when a typed handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetMstDistinctByFundStockMasterIDRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowChanged(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed to the row; an exception from any handler
            ' reaches the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetMstDistinctByFundStockMasterIDRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowChanging(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same ordering as OnRowChanged: the base notification first, then the typed event if
            ' anyone listens.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetMstDistinctByFundStockMasterIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowDeleted(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fired before the row state changes to Deleted, while the current values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetMstDistinctByFundStockMasterIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowDeleting(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetMstDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' delete is left for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type that allows any content from the schema and diffgram
            ' namespaces and carries two fixed attributes that identify the DataSet and the table
            ' type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Allows zero or more elements from the XML Schema namespace, which is where an inline
            ' schema appears.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Requires at least one diffgram element, which is where the table's rows are carried.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader map the XML back to
            ' this DataSet and table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetMstDistinctByFundStockMasterIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema with the same target namespace may already be in the set, so it is compared
            ' byte by byte before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate so that it holds only the schema now
                        ' being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte comparison is
                        ' skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first unequal byte or at the end of s1. For
                            ' example, with three equal bytes Position reaches 3, which equals
                            ' Length, and the type is returned without adding a duplicate; a
                            ' mismatch at the second byte leaves Position at 2 and the next schema
                            ' is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the match returns early from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with the target namespace is present, or when none of the
            ' present ones is byte-identical to this DataSet's schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodValMethod_MainDataTable
        Inherits TypedTableBase(Of sp_EodValMethod_MainRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the column setup is applied as one
        ''' initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodValMethod_Main"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of an existing table; table.DataSet must not be Nothing,
        ''' because each comparison reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the
            ' DataSet's, so otherwise they keep inheriting from the DataSet; locales are compared
            ' through their string names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data;
            ' InitVars then binds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Like the first table's Count, this includes rows that are marked Deleted but not
                ' yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodValMethod_MainRow
            Get
                ' The cast relies on the rows being of the typed class; an out-of-range index
                ' throws from the row collection.
                Return CType(Me.Rows(index),sp_EodValMethod_MainRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging notification for this table's rows.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodValMethod_MainRowChanging As sp_EodValMethod_MainRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
