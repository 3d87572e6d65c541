' Defines two strongly typed DataTable classes nested in the DsProDevBo DataSet. The first holds
' three string columns (fund code, stock code, master ID), and the second exposes cash flow
' columns through typed column accessors. Columns are created in InitClass on a fresh table, while
' InitVars rebinds the cached column fields by name whenever the columns already exist, as after
' Clone or deserialization. Base DataTable row notifications are re-raised as typed events that
' carry the cast row and its action. The shared GetTypedTableSchema method builds the XML schema
' type used for serialization and adds the DataSet's schema to the caller's schema set unless its
' byte comparison finds a matching one already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetMstTrnDistinctByFundStockMasterIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetMstTrnDistinctByFundStockMasterIDRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base DataTable has raised its own RowChanging
            ''' event; the handler receives this table as sender and the row already cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstTrnDistinctByFundStockMasterIDRowChanging As sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base RowChanged handlers have run, for example
            ''' after a row is added through either Add overload.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstTrnDistinctByFundStockMasterIDRowChanged As sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstTrnDistinctByFundStockMasterIDRowDeleting As sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been marked deleted; reading its current
            ''' column values then throws a DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstTrnDistinctByFundStockMasterIDRowDeleted As sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was built with this table's NewRow or
            ''' Newsp_GetMstTrnDistinctByFundStockMasterIDRow; DataRowCollection.Add throws if the
            ''' row belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetMstTrnDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstTrnDistinctByFundStockMasterIDRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetMstTrnDistinctByFundStockMasterIDRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String) As sp_GetMstTrnDistinctByFundStockMasterIDRow
                ' NewRow creates the row through NewRowFromBuilder, which is why the cast to the
                ' typed row class holds for this table.
                Dim rowsp_GetMstTrnDistinctByFundStockMasterIDRow As sp_GetMstTrnDistinctByFundStockMasterIDRow = CType(Me.NewRow,sp_GetMstTrnDistinctByFundStockMasterIDRow)
                ' Values are positional and follow the order InitClass adds the columns:
                ' qFundCode, qStockCode, qMasterID. Assigning ItemArray maps element i to column
                ' i, so reordering the column creation would silently shift the values into the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qMasterID}
                rowsp_GetMstTrnDistinctByFundStockMasterIDRow.ItemArray = columnValuesArray
                ' The row joins Rows only after all three values are set, so the Changing and
                ' Changed events raised by the add see a complete row.
                Me.Rows.Add(rowsp_GetMstTrnDistinctByFundStockMasterIDRow)
                Return rowsp_GetMstTrnDistinctByFundStockMasterIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance;
                ' InitVars then looks the columns up by name in the clone, so the typed column
                ' fields refer to columns that are actually in the clone's collection.
                Dim cln As sp_GetMstTrnDistinctByFundStockMasterIDDataTable = CType(MyBase.Clone,sp_GetMstTrnDistinctByFundStockMasterIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create an instance of this typed class instead of a
                ' plain DataTable.
                Return New sp_GetMstTrnDistinctByFundStockMasterIDDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The name indexer returns Nothing for a column that does not exist, so renaming a
                ' column in InitClass without updating these lookups leaves the field Nothing
                ' rather than raising an error here.
                Me.columnqFundCode = Me.Columns("qFundCode")
                Me.columnqStockCode = Me.Columns("qStockCode")
                Me.columnqMasterID = Me.Columns("qMasterID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes the positional order expected by the
                ' value-array Add overload.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqStockCode)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqMasterID)
                ' These limits apply when a value is assigned: a 16-character fund code, for
                ' example, exceeds the limit of 15 and the assignment throws, as do stock codes
                ' over 50 and master IDs over 100 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetMstTrnDistinctByFundStockMasterIDRow() As sp_GetMstTrnDistinctByFundStockMasterIDRow
                ' Returns a detached row that carries the table's schema; it is not in Rows until
                ' it is passed to Addsp_GetMstTrnDistinctByFundStockMasterIDRow.
                Return CType(Me.NewRow,sp_GetMstTrnDistinctByFundStockMasterIDRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this override, so every row this table creates is of the
                ' typed row class.
                Return New sp_GetMstTrnDistinctByFundStockMasterIDRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Lets the base class create row arrays of the typed row type, so arrays it
                ' returns can be cast to the typed row class.
                Return GetType(sp_GetMstTrnDistinctByFundStockMasterIDRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so that untyped RowChanged handlers run before the
                ' typed event; the CType on e.Row relies on the row coming from this table.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetMstTrnDistinctByFundStockMasterIDRowChanged(Me, New sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstTrnDistinctByFundStockMasterIDRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same ordering as OnRowChanged: untyped RowChanging handlers run before the typed
                ' event.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetMstTrnDistinctByFundStockMasterIDRowChanging(Me, New sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstTrnDistinctByFundStockMasterIDRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, and typed handlers see it only
                ' after the untyped RowDeleted handlers.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetMstTrnDistinctByFundStockMasterIDRowDeleted(Me, New sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstTrnDistinctByFundStockMasterIDRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row still holds its current values, before the deletion takes
                ' effect.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetMstTrnDistinctByFundStockMasterIDRowDeleting(Me, New sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstTrnDistinctByFundStockMasterIDRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetMstTrnDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstTrnDistinctByFundStockMasterIDRow)
                ' Rows.Remove behaves like Delete followed by AcceptChanges, so the row leaves the
                ' table outright and no Deleted-state row remains for a later update pass.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned here describes a serialized table as a sequence of any
                ' elements plus two fixed attributes, and is referenced through the
                ' XmlSchemaProvider attribute named GetTypedTableSchema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProDevBo instance is created to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProDevBo = New DsProDevBo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace with lax validation, which covers an inline schema written ahead of
                ' the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DiffGram namespace;
                ' MaxOccurs is left at its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name,
                ' so a reader of the schema can tell which typed table the data belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetMstTrnDistinctByFundStockMasterIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is added to xs at most once per matching target namespace;
                ' the block below looks for an existing schema with the same serialized content.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set has no schema for this target namespace, the comparison is skipped
                ' and the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each candidate in the set
                        ' is rewritten into s2, which SetLength(0) empties before every pass.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without a byte-by-byte
                            ' read, for example a 4,000-byte candidate against a 4,100-byte
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each iteration reads one byte from each stream and advances both
                                ' positions, stopping at the end of s1 or after the first unequal
                                ' pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the method
                                ' returns without adding the DataSet schema again.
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
                ' Reached when the namespace was absent from the set or no candidate of equal
                ' length passed the byte comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenIRSCashFlowDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenIRSCashFlowRow)
            
            ''' <summary>
            ''' Builds a fresh table: the table name is set first, and column creation in InitClass
            ''' is bracketed by BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenIRSCashFlow"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an existing table; no columns or rows are
                ' copied. The table must belong to a DataSet, because every comparison below reads
                ' table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' DataSet's values, so settings that match the DataSet are left unassigned on this
                ' table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct CultureInfo objects for
                ' "en-US" count as equal and no Locale is assigned.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialization info, and
                ' InitVars then binds the column fields to those rebuilt columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns a cached field that is set only by InitClass or
            ''' InitVars; if neither has run, the accessor returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlowNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlowNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlowDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlowDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwapCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IRSFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIRSFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IRSFloatRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIRSFloatRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCoRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSCoRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSSwapRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSSwapRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapCashFlowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwapCashFlow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property browsing; it reports how many rows the table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count covers every row in Rows, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenIRSCashFlowRow
                Get
                    ' Indexes by position in Rows, so valid indexes run from 0 to Count - 1 and
                    ' any other index throws; rows in the Deleted state are still returned.
                    Return CType(Me.Rows(index),spGenIRSCashFlowRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
