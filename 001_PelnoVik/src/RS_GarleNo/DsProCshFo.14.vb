' Defines two nested tables of the DsProCshFo typed DataSet. The withdrawal-process table
' contributes only its XML schema method. The fund-component table is fully defined, with eight
' columns keyed by qFundCode. A new table builds its columns and constraints in InitClass. Clones
' and deserialized tables instead rebind the column fields by name in InitVars. Base row events
' are re-raised as typed events. Each GetTypedTableSchema describes its table as an open XML type
' and adds the dataset's schema to the caller's XmlSchemaSet, unless an equal schema is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' Builds the XML type for this table and returns it. The type's content is a sequence
            ''' of two wildcards, and it carries two fixed attributes. As a side effect, the whole
            ''' DsProCshFo schema is added to xs unless a byte-equal copy is found under the same
            ''' target namespace. The same type object is returned on both paths, so only the
            ''' contents of xs differ between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProCshFo is made only to read its Namespace and its serializable
                ' schema. No rows are put into it.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace, which is where an inline schema travels. Decimal.MaxValue is how
                ' XmlSchemaAny expresses unbounded. Lax means elements are validated only when a
                ' declaration for them is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data and its change state. MaxOccurs keeps its
                ' default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes record the dataset namespace and the table class name. A
                ' reader of the schema can then map the element back to this typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpCYDATRAWithdrawalProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is what gets shared through xs. The returned complex type
                ' refers to it only through the namespace attribute.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already has schemas under the same target
                ' namespace; otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized into s1 once. Each candidate schema is
                        ' re-serialized into s2, and SetLength(0) clears the previous candidate's
                        ' bytes so that lengths stay comparable.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            ' For example, a 4,000-byte dsSchema is never byte-compared against a
                            ' 3,800-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together. The loop stops when s1
                                ' is exhausted or a pair of bytes differs, so s1.Position marks
                                ' how far the comparison got.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The method then
                                ' returns without adding dsSchema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every exit path, including the early
                        ' Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when the namespace was absent or no candidate compared
                ' equal, and dsSchema is then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenCashPoolFundComponentDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashPoolFundComponentRow)
            
            ''' <summary>
            ''' The column fields are filled by InitClass for a new table and by InitVars for clones
            ''' and deserialized tables. The typed properties and InitClass's constraint setup read
            ''' them directly.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqCurrency As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' GLBankBalance, Inflow, Outflow and MarketValueSC are Decimal columns; the first four
            ''' are strings.
            ''' </summary>
            Private columnGLBankBalance As Global.System.Data.DataColumn
            
            Private columnInflow As Global.System.Data.DataColumn
            
            Private columnOutflow As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before BeginInit. InitClass then adds columns and the key
                ' constraint inside the init block, which EndInit closes.
                MyBase.New
                Me.TableName = "sp_GenCashPoolFundComponent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This constructor copies table-level settings from another table but creates no
                ' columns. It reads table.DataSet without a check, so the source table must belong
                ' to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset's value. Otherwise they stay unset here and come from
                ' whatever dataset this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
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
                ' The base constructor restores columns and rows from the serialization info.
                ' InitVars then points the fields at those restored columns, because InitClass is
                ' not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other column getters, this returns Nothing until InitClass or
                    ' InitVars has run.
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
            Public ReadOnly Property qCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is a typed shortcut for Rows.Count. Browsable(false) keeps it out of
                    ' designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashPoolFundComponentRow
                Get
                    ' An out-of-range index throws from Rows. The cast holds because rows of this
                    ' table are built by NewRowFromBuilder.
                    Return CType(Me.Rows(index),sp_GenCashPoolFundComponentRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the base
            ''' handlers and only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowChanging As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowChanged As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowDeleting As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowDeleted As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                ' Adding a row that is already in a table, or one whose qFundCode is null or
                ' duplicates an existing key, throws from Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashPoolFundComponentRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qCurrency As String, ByVal qCPCode As String, ByVal GLBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal MarketValueSC As Decimal) As sp_GenCashPoolFundComponentRow
                ' The new row is created detached, filled, then attached. Constraint checks happen
                ' at Rows.Add, not at NewRow.
                Dim rowsp_GenCashPoolFundComponentRow As sp_GenCashPoolFundComponentRow = CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
                ' ItemArray assigns by position, so this array must follow the column order in
                ' InitClass: qFundCode, FundName, qCurrency, qCPCode, then the four Decimal
                ' columns. The Decimal parameters are value types, so this overload cannot store
                ' DBNull in them.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qCurrency, qCPCode, GLBankBalance, Inflow, Outflow, MarketValueSC}
                rowsp_GenCashPoolFundComponentRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenCashPoolFundComponentRow)
                Return rowsp_GenCashPoolFundComponentRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As sp_GenCashPoolFundComponentRow
                ' Rows.Find searches on the primary key, which is qFundCode through the
                ' primary-key constraint added in InitClass. It returns Nothing when no row has
                ' that code.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),sp_GenCashPoolFundComponentRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds its copy through CreateInstance and then copies the schema
                ' without rows.
                Dim cln As sp_GenCashPoolFundComponentDataTable = CType(MyBase.Clone,sp_GenCashPoolFundComponentDataTable)
                ' InitVars rebinds the fields by column name to the columns the clone actually
                ' holds after the base copy, so the clone's typed properties refer to its own
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this during Clone and Copy so that those operations produce
                ' this typed table rather than a plain DataTable.
                Return New sp_GenCashPoolFundComponentDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and the name indexer returns Nothing for an absent
                ' column. A renamed column would therefore leave its field Nothing instead of
                ' raising an error here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqCurrency = MyBase.Columns("qCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and that order fixes the ItemArray positions
                ' used by the Add overload.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqCurrency = New Global.System.Data.DataColumn("qCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrency)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnGLBankBalance = New Global.System.Data.DataColumn("GLBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnInflow = New Global.System.Data.DataColumn("Inflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New Global.System.Data.DataColumn("Outflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                ' The final true makes this unique constraint the primary key, which is what
                ' Rows.Find relies on. The next lines restate the key rules on the column itself.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' MaxLength limits string values, so a 16-character qFundCode is rejected when
                ' assigned.
                Me.columnqFundCode.MaxLength = 15
                ' Every column except qFundCode is marked ReadOnly. Their values are meant to be
                ' supplied when a row is built, as the Add overload does, rather than edited on
                ' the row afterwards. The MaxLength values of 350, 3 and 20 bound the three
                ' non-key strings.
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnqCurrency.ReadOnly = true
                Me.columnqCurrency.MaxLength = 3
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
                Me.columnMarketValueSC.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashPoolFundComponentRow() As sp_GenCashPoolFundComponentRow
                ' The returned row is detached and is not counted in Rows until it is passed to an
                ' Add method.
                Return CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base calls this for every new row, so each row of this table is a
                ' sp_GenCashPoolFundComponentRow. GetRowType reports the same type to the base.
                Return New sp_GenCashPoolFundComponentRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenCashPoolFundComponentRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanged(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Changing events fire before the change is committed. An exception thrown by
                ' a handler propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanging(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this event fires, the row is in the Deleted state, and reading its
                ' current values throws DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleted(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' During Deleting, the row's values are still readable, which makes this the last
                ' point where handlers can inspect them.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleting(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' deletion is left for a later update. It throws if the row is not in this table.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the schema method named in this class's XmlSchemaProvider attribute. It
            ''' follows the same steps as the other table's GetTypedTableSchema and differs only in
            ''' the fixed tableTypeName.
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
                ' This name must match the class name, since it is what the schema reports as the
                ' table type.
                attribute2.FixedValue = "sp_GenCashPoolFundComponentDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte-level dedup is the same as above: dsSchema is serialized once, and each
                ' schema already under its namespace is compared against it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop exits at the end of s1 or at the first differing pair
                                ' of bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A comparison that reaches the end of s1 returns the type and
                                ' leaves xs unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' With no match found, the shared dataset schema is added, so later calls for
                ' sibling tables find it under the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
