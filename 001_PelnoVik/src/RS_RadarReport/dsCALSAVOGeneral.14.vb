' Defines two strongly typed tables nested in the dsCALSAVOGeneral dataset:
' FoDORDAVIOQuotationTrnDataTable, whose rows are keyed by qQuotationID, and
' aaDORDAVIOMngCalsavoDataTable with thirteen columns. In the quotation table, InitClass builds
' the eight columns and their constraints, and InitVars re-reads the same columns by name into the
' cached fields. NewRowFromBuilder makes every new row a FoDORDAVIOQuotationTrnRow, so the casts
' in Item, the Add overloads, Find and the event hooks hold. The four overridden row hooks let the
' base table act first and then re-raise the change as a typed event. GetTypedTableSchema supplies
' the XML schema type for serialization and adds the dataset schema to the caller's set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On


Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOQuotationTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column field, which stays Nothing until InitClass or InitVars
                ' has bound it.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked Deleted but not
                ' yet accepted, because Rows keeps them until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOQuotationTrnRow
            Get
                ' The index is zero-based, and an index outside 0 to Count-1 throws. The cast
                ' holds because NewRowFromBuilder only creates FoDORDAVIOQuotationTrnRow
                ' instances.
                Return CType(Me.Rows(index),FoDORDAVIOQuotationTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base table's own RowChanging event, before the change
        ''' is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOQuotationTrnRowChanging As FoDORDAVIOQuotationTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged once the change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOQuotationTrnRowChanged As FoDORDAVIOQuotationTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOQuotationTrnRowDeleting As FoDORDAVIOQuotationTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the row has been marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOQuotationTrnRowDeleted As FoDORDAVIOQuotationTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
            ' The row must come from NewFoDORDAVIOQuotationTrnRow on this table, because a row
            ' belonging to another table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOQuotationTrnRow(ByVal qQuotationID As String, ByVal QuotationDate As Date, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Price As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOQuotationTrnRow
            ' NewRow creates a detached typed row, which joins the table only at Rows.Add below.
            Dim rowFoDORDAVIOQuotationTrnRow As FoDORDAVIOQuotationTrnRow = CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
            ' ItemArray assigns by position, so the values must follow the column order that
            ' InitClass adds, from qQuotationID first to KeyInBy last. Swapping the two Date
            ' arguments, for example, would silently store QuotationDate and KeyInDate in each
            ' other's columns.
            Dim columnValuesArray() As Object = New Object() {qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price, KeyInDate, KeyInBy}
            rowFoDORDAVIOQuotationTrnRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the primary key and the AllowDBNull rules. A second call with an
            ' existing qQuotationID such as "Q001" throws ConstraintException and leaves the table
            ' unchanged, and a Nothing value for any of the non-null columns is rejected.
            Me.Rows.Add(rowFoDORDAVIOQuotationTrnRow)
            Return rowFoDORDAVIOQuotationTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqQuotationID(ByVal qQuotationID As String) As FoDORDAVIOQuotationTrnRow
            ' Rows.Find searches the primary key that InitClass sets up through the primary-key
            ' UniqueConstraint, and returns Nothing when no row matches, so callers must check
            ' before use. The match follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qQuotationID}),FoDORDAVIOQuotationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone produces an instance through CreateInstance and copies the schema
            ' into it, without the rows.
            Dim cln As FoDORDAVIOQuotationTrnDataTable = CType(MyBase.Clone,FoDORDAVIOQuotationTrnDataTable)
            ' InitVars points the column fields at the clone's own columns, so the clone's *Column
            ' properties read its columns by name.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this to get an empty table of this type, and returning
            ' the typed class keeps the cast in Clone valid.
            Return New FoDORDAVIOQuotationTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name, and a name absent from Columns leaves its field
            ' Nothing. These names must therefore match the ones InitClass uses. The lookup needs
            ' Columns to be filled already, as it is after Clone or deserialization.
            Me.columnqQuotationID = MyBase.Columns("qQuotationID")
            Me.columnQuotationDate = MyBase.Columns("QuotationDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions used by the
            ' value-list AddFoDORDAVIOQuotationTrnRow overload.
            Me.columnqQuotationID = New Global.System.Data.DataColumn("qQuotationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqQuotationID)
            Me.columnQuotationDate = New Global.System.Data.DataColumn("QuotationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotationDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the table's PrimaryKey, which
            ' FindByqQuotationID depends on. It also rejects duplicate qQuotationID values when
            ' rows are added or edited.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqQuotationID}, true))
            ' The null rule is checked when a row is added to the table. MaxLength limits string
            ' values, so a qQuotationID of 20 characters exceeds the 19 allowed.
            Me.columnqQuotationID.AllowDBNull = false
            Me.columnqQuotationID.Unique = true
            Me.columnqQuotationID.MaxLength = 19
            Me.columnQuotationDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            ' qProductType holds at most 3 characters, so a value such as "ABCD" is rejected.
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnPrice.AllowDBNull = false
            ' Every one of the eight columns disallows nulls, so each Add path needs a value for
            ' all of them.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOQuotationTrnRow() As FoDORDAVIOQuotationTrnRow
            ' The row is not in the table until it is passed to AddFoDORDAVIOQuotationTrnRow.
            Return CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow produce typed rows, which the CType casts in
            ' NewFoDORDAVIOQuotationTrnRow and AddFoDORDAVIOQuotationTrnRow rely on.
            Return New FoDORDAVIOQuotationTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the same row class that NewRowFromBuilder creates, so the base table and
            ' TypedTableBase agree on the row type.
            Return GetType(FoDORDAVIOQuotationTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before the typed handlers do.
            MyBase.OnRowChanged(e)
            ' Checking the backing delegate skips allocating the typed event args when nobody has
            ' subscribed. e.Action is passed on unchanged.
            If (Not (Me.FoDORDAVIOQuotationTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOQuotationTrnRowChanged(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Changing event fires after the base RowChanging event, with the same row
            ' and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOQuotationTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOQuotationTrnRowChanging(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed on is already marked deleted, so its current values can no longer be
            ' read, only its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOQuotationTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOQuotationTrnRowDeleted(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, while its current values are still
            ' readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOQuotationTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOQuotationTrnRowDeleting(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
            ' Rows.Remove deletes the row and drops it from the collection at once. Unlike calling
            ' Delete on the row, it leaves no Deleted row behind to be sent in a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This complex type describes the table's XML element for serializers that consult the
            ' XmlSchemaProvider method named on the table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, and
            ' Decimal.MaxValue stands for unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one diffgram element, since MaxOccurs keeps its default
            ' of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes carry the dataset's namespace and the table's type name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOQuotationTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The rest of the method makes sure xs contains this dataset schema, without adding a
            ' byte-identical duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema with this target namespace is registered yet, the comparison is skipped
            ' and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once to s1. Each candidate is written into s2 after
                    ' truncating it, so s2 never keeps bytes from an earlier candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates with the same serialized length are compared byte by
                        ' byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1. With
                            ' two 500-byte streams that differ at offset 36, it stops with
                            ' s1.Position at 37, not 500, and the next candidate is tried.
                            ' Identical streams reach 500, and the type is returned without adding
                            ' the schema again.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally also runs on the early Return, so both streams are closed on
                    ' every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOMngCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
        
        ''' <summary>
        ''' The thirteen fields each hold one column of this table and back the matching *Column
        ''' property.
        ''' </summary>
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnManagerName As Global.System.Data.DataColumn
        
        Private columnICNoPassportNo As Global.System.Data.DataColumn
        
        Private columnCMSRLNo As Global.System.Data.DataColumn
        
        Private columnInternalExternal As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnPath As Global.System.Data.DataColumn
        
        Private columnStartRow As Global.System.Data.DataColumn
        
        Private columnLastUploadDate As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnManagerType As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built.
            Me.TableName = "aaDORDAVIOMngCalsavo"
            ' BeginInit and EndInit bracket InitClass, so the column and constraint setup
            ' completes as one initialization that EndInit finishes.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Takes only the settings of an existing table, with no columns or rows. The source
            ' table must belong to a DataSet, because its DataSet is read below.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value. Otherwise this table keeps the value it inherits from the dataset
            ' it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so "en-US" against "en-US" counts as equal and
            ' nothing is copied.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and data from the serialized form, and
            ' InitVars then binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column field and performs no lookup by name.
                Return Me.columnqManagerCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICNoPassportNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNoPassportNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CMSRLNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCMSRLNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InternalExternalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternalExternal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastUploadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUploadDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagerType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngCalsavoRow
            Get
                ' The index is zero-based and throws outside 0 to Count-1. The cast assumes the
                ' table creates only aaDORDAVIOMngCalsavoRow rows.
                Return CType(Me.Rows(index),aaDORDAVIOMngCalsavoRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
