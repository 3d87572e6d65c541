' Defines strongly typed DataTable classes nested in the DsProGenFo DataSet: one holds a single
' read-only error-message string, and the other summarizes strategies by code, name, fund count
' and total NAV. Rows are created through typed Add methods or NewRow. Both go through
' NewRowFromBuilder, so every row a table creates is its typed row class. DataTable change
' notifications are passed on as typed events after the base handlers run. Column fields are
' cached references into each table's Columns collection and are rebound by InitVars after cloning
' or deserialization. A shared schema method describes a table for XML serialization and adds the
' DataSet schema to a schema set at most once per matching serialized form.
Option Strict Off
Option Explicit On

Imports System 
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class sp_MIDENOCustodianUploadProcessDataTable
            Inherits TypedTableBase(Of sp_MIDENOCustodianUploadProcessRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable handlers have run, carrying the
            ''' row cast to the typed row class and the DataRowAction that occurred.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_MIDENOCustodianUploadProcessRowChanged As sp_MIDENOCustodianUploadProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the deletion is applied, so handlers still see the
            ''' row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_MIDENOCustodianUploadProcessRowDeleting As sp_MIDENOCustodianUploadProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state; its values are then
            ''' readable only through the Original row version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_MIDENOCustodianUploadProcessRowDeleted As sp_MIDENOCustodianUploadProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already built by this table's NewRow; DataRowCollection.Add throws if the
            ''' row belongs to another table or is already in one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_MIDENOCustodianUploadProcessRow(ByVal row As sp_MIDENOCustodianUploadProcessRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call; the single argument becomes the sErrMsg
            ''' column value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_MIDENOCustodianUploadProcessRow(ByVal sErrMsg As String) As sp_MIDENOCustodianUploadProcessRow
                ' NewRow returns a detached row through NewRowFromBuilder, which is why the cast
                ' to the typed row class succeeds.
                Dim rowsp_MIDENOCustodianUploadProcessRow As sp_MIDENOCustodianUploadProcessRow = CType(Me.NewRow,sp_MIDENOCustodianUploadProcessRow)
                Dim columnValuesArray() As Object = New Object() {sErrMsg}
                ' The values are assigned while the row is still detached. sErrMsg is read-only,
                ' and DataColumn.ReadOnly blocks changes only after the row is attached, so this
                ' step must come before Rows.Add. A string over 8 characters is rejected here
                ' because of the column's MaxLength.
                rowsp_MIDENOCustodianUploadProcessRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_MIDENOCustodianUploadProcessRow)
                Return rowsp_MIDENOCustodianUploadProcessRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the table's schema into an instance made by
                ' CreateInstance. The cached column fields are not carried over, so InitVars
                ' re-reads them by name from the clone's own Columns.
                Dim cln As sp_MIDENOCustodianUploadProcessDataTable = CType(MyBase.Clone,sp_MIDENOCustodianUploadProcessDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy machinery so that copies keep this typed class
                ' rather than falling back to a plain DataTable.
                Return New sp_MIDENOCustodianUploadProcessDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnsErrMsg = MyBase.Columns("sErrMsg")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A String column with no expression and MappingType.Element is written as a child
                ' element when the table is serialized to XML.
                Me.columnsErrMsg = New DataColumn("sErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsErrMsg)
                Me.columnsErrMsg.ReadOnly = true
                ' Limits stored strings to 8 characters. For example, a 9-character value fails
                ' when it is assigned, before the row ever reaches Rows.Add.
                Me.columnsErrMsg.MaxLength = 8
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_MIDENOCustodianUploadProcessRow() As sp_MIDENOCustodianUploadProcessRow
                ' Returns a detached typed row; it joins the table only when passed to
                ' Addsp_MIDENOCustodianUploadProcessRow or Rows.Add.
                Return CType(Me.NewRow,sp_MIDENOCustodianUploadProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a new row, which makes every row produced
                ' by NewRow or by loading data an instance of the typed row class.
                Return New sp_MIDENOCustodianUploadProcessRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the DataTable which row class to use when it allocates row arrays, for
                ' example in Select results.
                Return GetType(sp_MIDENOCustodianUploadProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so that the plain RowChanged event fires before the
                ' typed event. The typed event wraps the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_MIDENOCustodianUploadProcessRowChanged(Me, New sp_MIDENOCustodianUploadProcessRowChangeEvent(CType(e.Row,sp_MIDENOCustodianUploadProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base RowChanging handlers run before the typed
                ' Changing event is raised.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_MIDENOCustodianUploadProcessRowChanging(Me, New sp_MIDENOCustodianUploadProcessRowChangeEvent(CType(e.Row,sp_MIDENOCustodianUploadProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Forwards the base RowDeleted notification as the typed Deleted event.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_MIDENOCustodianUploadProcessRowDeleted(Me, New sp_MIDENOCustodianUploadProcessRowChangeEvent(CType(e.Row,sp_MIDENOCustodianUploadProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Forwards the base RowDeleting notification as the typed Deleting event.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_MIDENOCustodianUploadProcessRowDeleting(Me, New sp_MIDENOCustodianUploadProcessRowChangeEvent(CType(e.Row,sp_MIDENOCustodianUploadProcessRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_MIDENOCustodianUploadProcessRow(ByVal row As sp_MIDENOCustodianUploadProcessRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, validated laxly, which carries an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one element from the diffgram namespace, in which
                ' DataSet data and row states are written.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes let a reader match the XML to this DataSet's namespace and
                ' to this table class by name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_MIDENOCustodianUploadProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adds the DataSet schema only when the set has nothing yet for its target
                ' namespace, or when no schema already there serializes to the same bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate already in
                        ' the set is then written into s2, which is truncated to zero first so
                        ' that bytes from earlier candidates do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared before any bytes are read. For example, a
                            ' 1200-byte s1 against a 1180-byte candidate moves straight to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of unequal bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema is treated as
                                ' already present and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in Finally, so they are released whether the
                        ' loop returns early or an exception escapes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching schema was found, or when the set had none for this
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
        Partial Public Class ModelPortfolioOverviewDataTable
            Inherits TypedTableBase(Of ModelPortfolioOverviewRow)
            
            ''' <summary>
            ''' Cached references into Columns, read by the typed column properties and the typed
            ''' row class; InitVars keeps them pointing at this instance's columns.
            ''' </summary>
            Private columnqStrategyCode As DataColumn
            
            Private columnStrategyName As DataColumn
            
            Private columnNoOfFund As DataColumn
            
            Private columnTotalNAV As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set first, and column setup is wrapped in BeginInit and EndInit, so
                ' initialization-time work is deferred until all columns exist.
                MyBase.New
                Me.TableName = "ModelPortfolioOverview"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies the source table's settings. The source must belong to a DataSet, because
                ' each comparison reads table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source differs from
                ' its DataSet. Otherwise they are left unset, so this table keeps following
                ' whatever DataSet it joins.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then rebinds the cached column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStrategyCodeColumn() As DataColumn
                Get
                    Return Me.columnqStrategyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StrategyNameColumn() As DataColumn
                Get
                    Return Me.columnStrategyName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NoOfFundColumn() As DataColumn
                Get
                    Return Me.columnNoOfFund
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalNAVColumn() As DataColumn
                Get
                    Return Me.columnTotalNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataRowCollection.Count includes rows in the Deleted state until
                    ' AcceptChanges removes them. For example, 5 rows with 1 deleted still count
                    ' as 5.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As ModelPortfolioOverviewRow
                Get
                    ' Index is zero-based; DataRowCollection throws for an index outside 0 to
                    ' Count minus 1.
                    Return CType(Me.Rows(index),ModelPortfolioOverviewRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioOverviewRowChanging As ModelPortfolioOverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioOverviewRowChanged As ModelPortfolioOverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioOverviewRowDeleting As ModelPortfolioOverviewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioOverviewRowDeleted As ModelPortfolioOverviewRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddModelPortfolioOverviewRow(ByVal row As ModelPortfolioOverviewRow)
                ' Appends a row that this table's NewRow created. Rows from another table are
                ' rejected by DataRowCollection.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddModelPortfolioOverviewRow(ByVal qStrategyCode As String, ByVal StrategyName As String, ByVal NoOfFund As Integer, ByVal TotalNAV As Decimal) As ModelPortfolioOverviewRow
                Dim rowModelPortfolioOverviewRow As ModelPortfolioOverviewRow = CType(Me.NewRow,ModelPortfolioOverviewRow)
                ' The value order must match the table's column order: code, name, fund count,
                ' then NAV. For example, ("ABC", "Growth", 3, 1500.25D) fills those four columns
                ' in turn.
                Dim columnValuesArray() As Object = New Object() {qStrategyCode, StrategyName, NoOfFund, TotalNAV}
                rowModelPortfolioOverviewRow.ItemArray = columnValuesArray
                ' The row is attached only after ItemArray is set, so every column validation and
                ' RowChanged event sees the complete set of values.
                Me.Rows.Add(rowModelPortfolioOverviewRow)
                Return rowModelPortfolioOverviewRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStrategyCode(ByVal qStrategyCode As String) As ModelPortfolioOverviewRow
                ' DataRowCollection.Find searches the table's primary key with a one-element key
                ' array and returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qStrategyCode}),ModelPortfolioOverviewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As in the other table, the base Clone copies the schema only, and InitVars
                ' rebinds the four cached column fields to the clone's columns.
                Dim cln As ModelPortfolioOverviewDataTable = CType(MyBase.Clone,ModelPortfolioOverviewDataTable)
                cln.InitVars
                Return cln
            End Function
            
        End Class
        
    End Class
    
End Namespace
