' Defines two strongly typed tables inside the DsProCshFo DataSet. sp_GenRCBankDetailDataTable
' holds nine columns: string codes and a name, two Short flags, and three read-only Decimal
' amounts. Its rows are always the typed row class because NewRow is routed through
' NewRowFromBuilder, and its lifecycle overrides re-raise ADO.NET row notifications as typed
' events. Column fields are filled either by InitClass, which builds the schema, or by InitVars,
' which looks existing columns up by name; the typed accessors rely on one of them having run. The
' second table, sp_GetTBBankAmountForAutoCapBetweenFundDataTable, is set up through its
' constructors and exposes eleven column accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenRCBankDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenRCBankDetailRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has processed the change, so handlers
            ''' see the row in its post-change state, already cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowChanged As sp_GenRCBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the deletion takes effect, so handlers can still
            ''' read the row's current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowDeleting As sp_GenRCBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; reading current values from
            ''' that row then throws, so handlers should use the original version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowDeleted As sp_GenRCBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, normally from Newsp_GenRCBankDetailRow; a row that
            ''' belongs to another table or is already added makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenRCBankDetailRow(ByVal row As sp_GenRCBankDetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, with the parameters in the same order
            ''' as the columns InitClass creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenRCBankDetailRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal PlaceFlag As Short, ByVal CreditLimit As Short, ByVal FundName As String, ByVal qCPCode As String, ByVal GLBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal) As sp_GenRCBankDetailRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim rowsp_GenRCBankDetailRow As sp_GenRCBankDetailRow = CType(Me.NewRow,sp_GenRCBankDetailRow)
                ' The array position decides the column, so the order must match InitClass: a
                ' qFundCode, qCurrencyCode, PlaceFlag, CreditLimit, FundName, qCPCode,
                ' GLBankBalance, Inflow, Outflow call fills columns 0 to 8 in turn.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, PlaceFlag, CreditLimit, FundName, qCPCode, GLBankBalance, Inflow, Outflow}
                ' Values are set while the row is still detached, which is when ADO.NET accepts
                ' values for the read-only GLBankBalance, Inflow and Outflow columns. It also
                ' checks MaxLength here, so a 16-character qFundCode throws before the row is
                ' added.
                rowsp_GenRCBankDetailRow.ItemArray = columnValuesArray
                ' Adding the row enforces the unique constraint, so a second row with the same
                ' qFundCode throws a ConstraintException and is not added.
                Me.Rows.Add(rowsp_GenRCBankDetailRow)
                Return rowsp_GenRCBankDetailRow
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure, typed as this class so callers can cast it
            ''' back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, which is why that
                ' override must return this same type for the cast to succeed.
                Dim cln As sp_GenRCBankDetailDataTable = CType(MyBase.Clone,sp_GenRCBankDetailDataTable)
                ' Points the clone's column fields at the clone's own columns by name, so its
                ' typed accessors do not refer to the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by base DataTable operations such as Clone that need a fresh instance of the
            ''' concrete table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GenRCBankDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by looking its name up in Columns; a name that is not
            ''' present leaves that field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string lookups must match the names given in InitClass exactly, or the
                ' accessors silently return Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnCreditLimit = MyBase.Columns("CreditLimit")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
            End Sub
            
            ''' <summary>
            ''' Creates the schema from scratch: nine columns in a fixed order, a unique key on
            ''' qFundCode, length limits on the string columns, and read-only flags on the amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so each one is written as a child element
                ' rather than an attribute when the table is serialized to XML.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditLimit)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnGLBankBalance = New Global.System.Data.DataColumn("GLBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnInflow = New Global.System.Data.DataColumn("Inflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New Global.System.Data.DataColumn("Outflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                ' The final argument false makes this a unique key rather than the primary key, so
                ' qFundCode must be unique but is not set as PrimaryKey.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, false))
                Me.columnqFundCode.Unique = true
                ' These limits apply when values are assigned. For example, a four-letter
                ' qCurrencyCode exceeds the limit of 3 and is rejected.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnFundName.MaxLength = 350
                Me.columnqCPCode.MaxLength = 20
                ' Once a row is attached, assigning any of these three amount columns throws a
                ' ReadOnlyException; their values must be supplied when the row is created.
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; it joins the table only when passed to
            ''' Addsp_GenRCBankDetailRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenRCBankDetailRow() As sp_GenRCBankDetailRow
                Return CType(Me.NewRow,sp_GenRCBankDetailRow)
            End Function
            
            ''' <summary>
            ''' The hook through which every NewRow call, including those made during loading,
            ''' produces the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GenRCBankDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so typed row arrays are created with
            ''' the right element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenRCBankDetailRow)
            End Function
            
            ''' <summary>
            ''' Each of the four row overrides calls the base method first, which keeps the standard
            ''' DataTable events in their usual order, and then raises the typed counterpart.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when handlers are attached, so no event-args
                ' object is allocated otherwise.
                If (Not (Me.sp_GenRCBankDetailRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowChanged(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed; an exception thrown by a handler here stops the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenRCBankDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowChanging(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenRCBankDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowDeleted(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenRCBankDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCBankDetailRowDeleting(Me, New sp_GenRCBankDetailRowChangeEvent(CType(e.Row,sp_GenRCBankDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table outright instead of marking it Deleted as
            ''' row.Delete would, so no pending deletion remains to be written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenRCBankDetailRow(ByVal row As sp_GenRCBankDetailRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table to XML schema consumers as a wrapper holding schema and
            ''' diffgram content, and adds the DataSet's schema to the caller's set unless an
            ''' identical one is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard accepts any number of elements, including none, from the XML
                ' Schema namespace, with lax validation.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet's namespace and this table's type name, so a
                ' reader can match the schema to this class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenRCBankDetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is used, because the table's type is defined inside it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Target namespace alone is not enough to decide, since several schemas can share
                ' one, so candidates are compared byte by byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once; each candidate from the set is then
                        ' serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so bytes from the previous schema do
                            ' not affect the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end. For two
                                ' 100-byte streams that differ at the 40th byte, the loop stops
                                ' with Position 40, not 100, and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the schemas match, so the type is
                                ' returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit, including the early return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace was
                ' absent from the set entirely.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
            
            ''' <summary>
            ''' Builds an empty table with its columns, named
            ''' sp_GetTBBankAmountForAutoCapBetweenFund.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetTBBankAmountForAutoCapBetweenFund"
                ' BeginInit and EndInit bracket InitClass so the table treats the column setup as
                ' one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows; the
            ''' source table must belong to a DataSet, since table.DataSet is read without a Nothing
            ''' check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value, so the new table keeps following its own DataSet's setting
                ' otherwise.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two distinct CultureInfo objects
                ' for the same culture count as equal.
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
            
            ''' <summary>
            ''' Used when a binary-serialized table is restored; the base constructor rebuilds the
            ''' columns and data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The restored columns already exist, so they are bound by name through InitVars
                ' rather than created again.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This accessor and those below return cached column fields, which are set by column
            ''' construction or by InitVars after cloning or deserialization.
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
            Public ReadOnly Property FundPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FG1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFG1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTotal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentEntityLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMultiClassTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPMultiClassType
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designers and property grids; the value is
            ''' simply the current row count.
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
            ''' Casts the row at the given position to the typed row class; an out-of-range index
            ''' throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                Get
                    Return CType(Me.Rows(index),sp_GetTBBankAmountForAutoCapBetweenFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed change events for this table, carrying rows of its own row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowChanging As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowChanged As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
