' Provides part of a strongly typed DataSet with two tables: one holding rows with a single
' read-only Short column named MaxPrintPage, and one for cash holding report rows with typed
' column accessors. A new table gets its columns from the BeginInit, InitClass and EndInit
' sequence. The copy, clone and deserialization paths instead rely on InitVars to point the cached
' column fields at columns already present, matched by name. Row notifications from the DataTable
' base pass through the OnRow overrides into typed events, which are raised only when a handler is
' attached. GetTypedTableSchema builds the XML schema type for the table and adds the DataSet
' schema to the caller's set, unless a byte-identical schema with the same target namespace is
' already there.
Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetMaxPrintPageFlagDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetMaxPrintPageFlagRow)
        
        ''' <summary>
        ''' Builds a typed table from an existing one, carrying over its name, prefix, minimum
        ''' capacity and some settings, but not its columns or rows. It reads table.DataSet, so the
        ''' source table must belong to a DataSet, or the comparisons below fail with a null
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning DataSet's values, so a setting the source merely inherited from its DataSet
            ' stays inherited rather than being fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two separate CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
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
        ''' The base constructor restores the table from serialized data, and InitVars then binds
        ''' the cached column field to the restored column; without that call MaxPrintPageColumn
        ''' would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxPrintPageColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitClass or InitVars, which is Nothing if InitVars
                ' found no column with that name.
                Return Me.columnMaxPrintPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows marked deleted until changes are accepted, so
                ' this is not a count of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMaxPrintPageFlagRow
            Get
                ' The cast holds because every row this table creates comes from
                ' NewRowFromBuilder. An index outside 0 to Count - 1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),sp_GetMaxPrintPageFlagRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the DataTable row notifications and are raised by the
        ''' OnRowChanging, OnRowChanged, OnRowDeleting and OnRowDeleted overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMaxPrintPageFlagRowChanging As sp_GetMaxPrintPageFlagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMaxPrintPageFlagRowChanged As sp_GetMaxPrintPageFlagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMaxPrintPageFlagRowDeleting As sp_GetMaxPrintPageFlagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMaxPrintPageFlagRowDeleted As sp_GetMaxPrintPageFlagRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetMaxPrintPageFlagRow(ByVal row As sp_GetMaxPrintPageFlagRow)
            ' The row should come from Newsp_GetMaxPrintPageFlagRow on this table, because
            ' Rows.Add rejects a row that already belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetMaxPrintPageFlagRow(ByVal MaxPrintPage As Short) As sp_GetMaxPrintPageFlagRow
            ' Creates the row, fills its only column through ItemArray in column order and adds
            ' it, so a call with 3 returns an attached row whose MaxPrintPage is 3.
            Dim rowsp_GetMaxPrintPageFlagRow As sp_GetMaxPrintPageFlagRow = CType(Me.NewRow,sp_GetMaxPrintPageFlagRow)
            Dim columnValuesArray() As Object = New Object() {MaxPrintPage}
            rowsp_GetMaxPrintPageFlagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetMaxPrintPageFlagRow)
            Return rowsp_GetMaxPrintPageFlagRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains a fresh typed instance through CreateInstance. InitVars then
            ' rebinds the clone's cached field to the clone's own MaxPrintPage column, so the
            ' clone never points at this table's column.
            Dim cln As sp_GetMaxPrintPageFlagDataTable = CType(MyBase.Clone,sp_GetMaxPrintPageFlagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base copying and cloning produce this typed table rather than a plain
            ' DataTable.
            Return New sp_GetMaxPrintPageFlagDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds by column name only. If no column is named MaxPrintPage, the
            ' DataColumnCollection lookup yields Nothing and the typed column accessor returns
            ' Nothing.
            Me.columnMaxPrintPage = MyBase.Columns("MaxPrintPage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The only column is a Short with no expression, mapped to an XML element. It is added
            ' before being marked read-only, so values set on rows later cannot be changed through
            ' the row.
            Me.columnMaxPrintPage = New Global.System.Data.DataColumn("MaxPrintPage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPrintPage)
            Me.columnMaxPrintPage.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetMaxPrintPageFlagRow() As sp_GetMaxPrintPageFlagRow
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays
            ' detached until it is passed to Addsp_GetMaxPrintPageFlagRow.
            Return CType(Me.NewRow,sp_GetMaxPrintPageFlagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, which is why every row in the table is a
            ' sp_GetMaxPrintPageFlagRow.
            Return New sp_GetMaxPrintPageFlagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds arrays of rows, so those
            ' arrays hold typed rows.
            Return GetType(sp_GetMaxPrintPageFlagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the standard RowChanged subscribers are notified before
            ' the typed event. The typed event is raised only when at least one handler is
            ' attached, which avoids building event arguments nobody reads.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetMaxPrintPageFlagRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetMaxPrintPageFlagRowChanged(Me, New sp_GetMaxPrintPageFlagRowChangeEvent(CType(e.Row,sp_GetMaxPrintPageFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: the base RowChanging notification first, then the typed
            ' event with the row cast to its typed form and the same action.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetMaxPrintPageFlagRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetMaxPrintPageFlagRowChanging(Me, New sp_GetMaxPrintPageFlagRowChangeEvent(CType(e.Row,sp_GetMaxPrintPageFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the typed Deleted event after the base notification. By then the row is
            ' marked deleted, so handlers should avoid reading its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetMaxPrintPageFlagRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetMaxPrintPageFlagRowDeleted(Me, New sp_GetMaxPrintPageFlagRowChangeEvent(CType(e.Row,sp_GetMaxPrintPageFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the typed Deleting event after the base notification, while the row's values
            ' are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetMaxPrintPageFlagRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetMaxPrintPageFlagRowDeleting(Me, New sp_GetMaxPrintPageFlagRowChangeEvent(CType(e.Row,sp_GetMaxPrintPageFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetMaxPrintPageFlagRow(ByVal row As sp_GetMaxPrintPageFlagRow)
            ' Rows.Remove takes the row out of the table entirely, unlike marking it deleted.
            ' Change tracking no longer sees it, so no delete can be sent for it later.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized. The type is a
        ''' sequence that allows inline XML Schema content and requires one diffgram element, plus
        ''' fixed attributes naming the DataSet namespace and the table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows zero or more elements from the XML Schema namespace, validated laxly, so an
            ' inline schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Requires exactly one element from the diffgram namespace, since MinOccurs is 1 and
            ' MaxOccurs keeps its default of 1. This is the element that carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values let a reader match the XML to this DataSet namespace and to
            ' this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetMaxPrintPageFlagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Compares byte for byte only when the set already holds a schema with the same target
            ' namespace; otherwise it goes straight to adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1, then compared against each
                    ' candidate written to s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes from an earlier,
                        ' longer schema do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Checking lengths first skips the byte loop for schemas that cannot
                        ' match. Both positions are reset because writing left them at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances while the bytes agree. It stops at the end of s1 or at the
                            ' first differing byte; because the lengths are equal, s2 cannot run
                            ' out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the schemas are identical. The type is
                            ' returned without adding the schema again, so repeated calls do not
                            ' put duplicates in the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none is byte-identical. For example,
            ' a set holding a different schema under the same namespace receives this one as an
            ' additional schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_RptCshHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RptCshHoldingRow)
        
        ''' <summary>
        ''' Names the table and creates its columns through InitClass, wrapped in BeginInit and
        ''' EndInit so the setup is treated as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_RptCshHolding"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copy rules as the other table's copying constructor: settings are taken only where
        ''' they differ from the source DataSet's values, no columns or rows are copied, and the
        ''' source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' After the base constructor restores the serialized state, InitVars binds the cached
        ''' column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a cached field. The field is Nothing if binding found no
        ''' column with that name, so the accessors should not be assumed non-null after
        ''' deserialization or cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Like the other table's Count, this includes rows that are marked deleted but not
                ' yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RptCshHoldingRow
            Get
                ' The cast relies on the rows of this table being sp_RptCshHoldingRow instances.
                ' An index out of range throws from the Rows collection.
                Return CType(Me.Rows(index),sp_RptCshHoldingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the RowChanging notification for cash holding rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RptCshHoldingRowChanging As sp_RptCshHoldingRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
