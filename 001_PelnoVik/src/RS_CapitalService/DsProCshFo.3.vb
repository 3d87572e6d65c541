' Defines typed tables inside the DsProCshFo DataSet: a schema provider for
' sp_GenCashProjectionDataTable, the full sp_GenCashProjectionSummaryDataTable, and the fields and
' constructor of sp_RptRCCashFlowDetailsDataTable. Each table's public constructor sets its
' TableName, then builds its columns in InitClass between BeginInit and EndInit, caching each
' DataColumn in a private field. InitVars re-reads those fields by column name when a table is
' cloned or deserialized, so the field values and the column names must stay in step. Row changes
' go through the base DataTable, and the On* overrides forward them as typed events.
' GetTypedTableSchema describes a table for XML schema export and adds the DataSet schema to the
' caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenCashProjectionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionRow)
            
            ''' <summary>
            ''' Schema provider for sp_GenCashProjectionDataTable. It returns a complex type made of
            ''' two lax wildcard particles plus two fixed attributes naming the DataSet namespace
            ''' and the table type. As a side effect, it makes sure the DataSet's own schema is in
            ''' xs. The comparison below adds that schema only when no candidate already registered
            ''' under the same target namespace passes the byte-by-byte check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProCshFo is built on every call only to read its Namespace and
                ' serializable schema, so each call pays for constructing a whole DataSet.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard admits any number of elements from the XML Schema namespace:
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue together act as unbounded. Lax
                ' processing validates an element only when a declaration for it is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard has MinOccurs 1 and keeps the default MaxOccurs of 1, so
                ' exactly one element from the diffgram namespace is expected after the schema
                ' elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attribute values are fixed strings, not read from the class. Renaming
                ' the class or changing the DataSet namespace means updating the tableTypeName
                ' literal by hand.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable gives the schema that is compared against xs and later
                ' added to it. Both branches below work from this one object.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds something under the DataSet's
                ' target namespace. Otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1. Each candidate is then serialized
                        ' into s2 and compared against that one buffer.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each Write stops bytes left over from a longer,
                            ' earlier candidate from being counted in the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check skips the byte loop for a candidate of a different
                            ' size. For example, 1200 bytes against 1180 bytes moves straight on
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because each Write leaves its position
                                ' at the end. Without the rewind, ReadByte would return -1 at
                                ' once.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: the condition does all the work. It
                                ' reads one byte from each stream and stops when s1 reaches its
                                ' end or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read through to its end, the candidate is taken as
                                ' already present. The type is returned without adding dsSchema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both buffers on every exit, including the early
                        ' Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no candidate matched. It
                ' registers the DataSet schema so the returned type's references can resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenCashProjectionSummaryDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummaryRow)
            
            ''' <summary>
            ''' Each column field is set in InitClass when the table is constructed, and set again
            ''' by InitVars after cloning or deserialization. The *Column properties below simply
            ''' return these fields.
            ''' </summary>
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnSetDate As Global.System.Data.DataColumn
            
            Private columnTotalSum As Global.System.Data.DataColumn
            
            Private columnCategory As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass. The name sp_GenCashProjectionSummary is what
                ' DataSet lookups and XML element names use for this table.
                Me.TableName = "sp_GenCashProjectionSummary"
                ' BeginInit/EndInit bracket the column setup so the table is in its initializing
                ' state while InitClass adds columns and constraints.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns and calls
            ''' neither InitClass nor InitVars, so the column fields stay Nothing here. The passed
            ''' table must belong to a DataSet, because table.DataSet is dereferenced without a
            ''' check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet. When they match, this table keeps inheriting the DataSet's
                ' values instead of fixing its own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name, so two
                ' culture objects with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Prefix and MinimumCapacity are always copied, with no comparison against the
                ' DataSet.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then points the cached fields at those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSumColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSum
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the size of the Rows collection, including rows marked Deleted that
                    ' have not yet been accepted. Browsable(false) keeps it out of designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummaryRow
                Get
                    ' The cast relies on NewRowFromBuilder creating every row as a
                    ' sp_GenCashProjectionSummaryRow. An index outside the range throws from the
                    ' Rows indexer.
                    Return CType(Me.Rows(index),sp_GenCashProjectionSummaryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the On* overrides below, each carrying the
            ''' typed row and the DataRowAction of the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanging As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanged As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleting As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleted As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                ' The row must be detached and not already in a table. Rows.Add attaches it and
                ' raises the Changing and Changed events.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummaryRow(ByVal FundName As String, ByVal qFundCode As String, ByVal SetDate As Date, ByVal TotalSum As Decimal, ByVal Category As String, ByVal StockCurrency As String) As sp_GenCashProjectionSummaryRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds. The
                ' row is still detached at this point.
                Dim rowsp_GenCashProjectionSummaryRow As sp_GenCashProjectionSummaryRow = CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
                ' The array order must match the column order set by the Add calls in InitClass:
                ' FundName, qFundCode, SetDate, TotalSum, Category, StockCurrency. Reordering
                ' either place silently puts values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, SetDate, TotalSum, Category, StockCurrency}
                ' Setting ItemArray applies the column types and the constraints from InitClass,
                ' such as the MaxLength limits. Values that break them throw before the row is
                ' added.
                rowsp_GenCashProjectionSummaryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenCashProjectionSummaryRow)
                Return rowsp_GenCashProjectionSummaryRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then points the clone's cached fields at the clone's own columns rather
                ' than at this table's.
                Dim cln As sp_GenCashProjectionSummaryDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummaryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a new table of the same type, so
                ' a copy is always this typed class and not a plain DataTable.
                Return New sp_GenCashProjectionSummaryDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and the collection returns Nothing for a name it does
                ' not have. A renamed column in InitClass must be renamed here too, or the
                ' matching property returns Nothing.
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
                Me.columnCategory = MyBase.Columns("Category")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element in XML. The order of
                ' the Columns.Add calls fixes the order that ItemArray and the value-based Add
                ' method depend on.
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSetDate = New Global.System.Data.DataColumn("SetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New Global.System.Data.DataColumn("TotalSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' Only FundName is non-nullable. The MaxLength values limit string length for
                ' FundName (350), qFundCode (15), Category (40) and StockCurrency (3). SetDate and
                ' TotalSum have no limits set.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnqFundCode.MaxLength = 15
                ' Category is read-only, so code that edits an existing row cannot assign it.
                Me.columnCategory.ReadOnly = true
                Me.columnCategory.MaxLength = 40
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummaryRow() As sp_GenCashProjectionSummaryRow
                ' The new row is detached and has the table's schema. It is not part of Rows until
                ' Addsp_GenCashProjectionSummaryRow or Rows.Add is called.
                Return CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates comes from here, which is what the typed casts in
                ' Item and in the On* overrides depend on.
                Return New sp_GenCashProjectionSummaryRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so its row handling uses that
                ' type.
                Return GetType(sp_GenCashProjectionSummaryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so the standard RowChanged event fires before the
                ' typed one. The check reads the event's hidden delegate field, so no event-args
                ' object is allocated when there are no handlers.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanged(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler of either the base or the typed Changing event
                ' propagates out of the change that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanging(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is marked Deleted, so handlers reading its current
                ' values get an exception. The original version of the values can still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleted(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Deleting event fires while the row is still intact, so handlers can still
                ' read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleting(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                ' Rows.Remove deletes the row and accepts that change at once, so it is gone from
                ' the table rather than left marked Deleted for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProviderAttribute on this class. It runs the
            ''' same steps as the provider above: two lax wildcards, fixed namespace and
            ''' tableTypeName attributes, and an add of the DataSet schema only when the byte
            ''' comparison finds no match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must match the class name, or the exported tableTypeName no longer
                ' points at this type.
                attribute2.FixedValue = "sp_GenCashProjectionSummaryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison is skipped entirely when xs has nothing under the DataSet's
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first keeps each candidate's bytes separate from the
                            ' previous candidate's.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each loop test advances both streams by one byte. The loop stops
                                ' at the end of s1 or at the first differing pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both buffers are closed on every path, including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no stored schema passed the comparison, so the DataSet
                ' schema is added to xs before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RptRCCashFlowDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
            
            ''' <summary>
            ''' Fourteen cached column fields for this table. Its InitClass is expected to assign
            ''' them, as in the summary table above, and the matching column properties return them.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnPrintPageFlag As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnAdditionalCash As Global.System.Data.DataColumn
            
            Private columnCapitalInOut As Global.System.Data.DataColumn
            
            Private columnActualBankBalance As Global.System.Data.DataColumn
            
            Private columnGLBankBalance As Global.System.Data.DataColumn
            
            Private columnEffectiveBankBalance As Global.System.Data.DataColumn
            
            Private columnInflow As Global.System.Data.DataColumn
            
            Private columnOutflow As Global.System.Data.DataColumn
            
            Private columnCashAvailable As Global.System.Data.DataColumn
            
            Private columnClosingBankBalance As Global.System.Data.DataColumn
            
            Private columnTotalPlacement As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The TableName sp_RptRCCashFlowDetails is set before the columns are built, so
                ' the names and constraints are in place by the time EndInit runs.
                Me.TableName = "sp_RptRCCashFlowDetails"
                Me.BeginInit
                ' InitClass runs between BeginInit and EndInit, the same order used by the summary
                ' table's constructor.
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
