' Two strongly typed tables are nested inside a typed DataSet, each wrapping DataTable so that
' columns and rows can be reached through named, typed members. The first table holds three
' read-only columns: two strings capped at 15 and 3 characters, and a decimal. It also supports
' typed add, remove and clone, relays the base row events as typed events, and supplies its XML
' schema to serializers. The second table exposes six column accessors, its constructors and a
' typed row-changing event. The column fields are the shared state. InitClass builds them for a
' fresh table, and InitVars rebinds them by name after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GetGLBankBalanceDataTable
            Inherits TypedTableBase(Of sp_GetGLBankBalanceRow)
            
            ''' <summary>
            ''' Builds a table that takes its settings from an existing table but not its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' owning DataSet's values, so a table that matches its DataSet keeps following it. The
            ''' table passed in must belong to a DataSet, because table.DataSet is read without a
            ''' null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference, so two
                ' equal cultures held in different objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level default to follow.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor rebuilds the columns from
            ''' the serialized data, and InitVars then points the typed column fields at them;
            ''' without that step the column properties would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Each column property returns a field that is set either by InitClass or by
                    ' InitVars, never computed on access.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this plain row count out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetGLBankBalanceRow
                Get
                    ' Casts the base row to the typed row. An index outside 0 to Count-1 fails in
                    ' the underlying Rows collection.
                    Return CType(Me.Rows(index),sp_GetGLBankBalanceRow)
                End Get
            End Property
            
            
            
            
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetGLBankBalanceRow(ByVal row As sp_GetGLBankBalanceRow)
                ' The row must come from this table's NewRow or Newsp_GetGLBankBalanceRow, because
                ' Rows.Add rejects a row that belongs to another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetGLBankBalanceRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal GLBankBalance As Decimal) As sp_GetGLBankBalanceRow
                ' NewRow routes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowsp_GetGLBankBalanceRow As sp_GetGLBankBalanceRow = CType(Me.NewRow,sp_GetGLBankBalanceRow)
                ' Array order must match the column order set in InitClass. For example, ("F1",
                ' "USD", 12.50D) puts "F1" in qFundCode, "USD" in qCurrencyCode and 12.50 in
                ' GLBankBalance; a currency such as "USDX" exceeds MaxLength 3 and is rejected.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, GLBankBalance}
                rowsp_GetGLBankBalanceRow.ItemArray = columnValuesArray
                ' All values are filled in before Rows.Add, so the row enters the table complete
                ' and the change events see the final values.
                Me.Rows.Add(rowsp_GetGLBankBalanceRow)
                Return rowsp_GetGLBankBalanceRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ''' InitVars then binds the clone's column fields to the clone's own columns rather than
            ''' leaving them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetGLBankBalanceDataTable = CType(MyBase.Clone,sp_GetGLBankBalanceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed table instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetGLBankBalanceDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
            End Sub
            
            ''' <summary>
            ''' Creates the three columns in the fixed order that Addsp_GetGLBankBalanceRow relies
            ''' on. All of them are mapped as XML elements.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                ' Once a row is in the table, its values cannot be changed through the row, so
                ' these tables are meant to be filled, not edited. MaxLength 15 and 3 bound the
                ' string lengths.
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnGLBankBalance.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetGLBankBalanceRow() As sp_GetGLBankBalanceRow
                ' The returned row is detached until it is passed to Addsp_GetGLBankBalanceRow.
                Return CType(Me.NewRow,sp_GetGLBankBalanceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Factory hook that the base NewRow calls, which is why every row of this table is
                ' the typed row class.
                Return New sp_GetGLBankBalanceRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(sp_GetGLBankBalanceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the backing delegate that Visual Basic generates for
                ' the event. Testing it for Nothing avoids building argument objects when nobody
                ' listens.
                If (Not (Me.sp_GetGLBankBalanceRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLBankBalanceRowChanged(Me, New sp_GetGLBankBalanceRowChangeEvent(CType(e.Row,sp_GetGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetGLBankBalanceRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLBankBalanceRowChanging(Me, New sp_GetGLBankBalanceRowChangeEvent(CType(e.Row,sp_GetGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires, the row is in the Deleted state, so a handler that reads
                ' its current values gets an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetGLBankBalanceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLBankBalanceRowDeleted(Me, New sp_GetGLBankBalanceRowChangeEvent(CType(e.Row,sp_GetGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetGLBankBalanceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLBankBalanceRowDeleting(Me, New sp_GetGLBankBalanceRowChangeEvent(CType(e.Row,sp_GetGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so it leaves no
            ''' pending deletion for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetGLBankBalanceRow(ByVal row As sp_GetGLBankBalanceRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProvider on the table class. It returns a complex
            ''' type made of a lax any-element sequence and two fixed attributes. On the way, it
            ''' makes sure the DataSet's schema sits in the supplied set without a duplicate copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' that is, the inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the schema object model's way of saying unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet's namespace and the table type name, so
                ' a reader can match the XML back to this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetGLBankBalanceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema is added only when none byte-identical to it is already present. If the
                ' set has schemas under the same target namespace, each is serialized and compared
                ' with the DataSet's schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared and reused for each candidate, while s1 keeps the
                            ' DataSet's schema bytes throughout.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot match, so the byte loop is skipped. For
                            ' example, 1200 bytes against 1180 moves straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until the first differing byte or
                                ' the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already present, so the type is returned without adding.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on the early return as well as on normal
                        ' exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none is byte-identical. A
                ' differing schema under the same namespace therefore sits alongside this one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Inherits TypedTableBase(Of sp_GenCashProjectionSummarywithGLBankBalanceRow)
            
            ''' <summary>
            ''' Names the table, then runs InitClass between BeginInit and EndInit so column setup
            ''' is handled as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenCashProjectionSummarywithGLBankBalance"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copying rules as the first table: CaseSensitive, Locale and Namespace are taken
            ''' only where they differ from the source's DataSet, which must not be Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' Deserialization path: base columns come from the stream, then InitVars binds the
            ''' typed fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The six column properties return the cached column fields, so they are Nothing until
            ''' initialization has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SetDateColumn() As DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSumColumn() As DataColumn
                Get
                    Return Me.columnTotalSum
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CategoryColumn() As DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummarywithGLBankBalanceRow
                Get
                    ' A typed cast over Rows. The index range is checked by the underlying
                    ' collection.
                    Return CType(Me.Rows(index),sp_GenCashProjectionSummarywithGLBankBalanceRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declares the typed pre-change event. Its Event-suffixed backing field is what the
            ''' first table's pattern tests for Nothing before raising.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowChanging As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
