' Defines two strongly typed DataTables inside the report-wizard DataSet. One holds report
' template entries in four length-capped string columns with no key. The other holds attribute
' values keyed by report attribute group, stock code, fund code and attribute name. In both
' tables, rows are built through NewRow, which calls back into NewRowFromBuilder, so every row is
' the typed row class and every typed cast in the events, indexer and Add methods holds. The
' table-level XML schema provider adds the DataSet schema to a schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_Setting
Partial Public Class dsClReportWizard
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptWizardTemplateSaveGetListRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes each column's ordinal. Any positional access, such as
            ' ItemArray, depends on this order.
            Me.columnvaRptName = New Global.System.Data.DataColumn("vaRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaRptName)
            Me.columnvaRptTitle = New Global.System.Data.DataColumn("vaRptTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaRptTitle)
            Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptType)
            Me.columnvaDesc = New Global.System.Data.DataColumn("vaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaDesc)
            ' Limits apply only to these string columns. Setting a 51-character vaRptName throws
            ' instead of truncating. No column here forbids DBNull and no key is declared, so
            ' empty and duplicate entries are both accepted.
            Me.columnvaRptName.MaxLength = 50
            Me.columnvaRptTitle.MaxLength = 200
            Me.columnqRptType.MaxLength = 15
            Me.columnvaDesc.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIORptWizardTemplateSaveGetListRow() As paaDORDAVIORptWizardTemplateSaveGetListRow
            ' The row this returns is detached and only takes the table's schema. It joins the
            ' table only when passed to Rows.Add. The cast cannot fail because NewRowFromBuilder
            ' below always builds this row type.
            Return CType(Me.NewRow,paaDORDAVIORptWizardTemplateSaveGetListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow, Rows.Add with values and row loading all route through this factory, which
            ' is what lets the rest of the class cast any of its rows to the typed row.
            Return New paaDORDAVIORptWizardTemplateSaveGetListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to expect, so it can create typed row arrays.
            Return GetType(paaDORDAVIORptWizardTemplateSaveGetListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so plain DataTable
            ' subscribers run before typed ones.
            MyBase.OnRowChanged(e)
            ' Skips building the typed event-args object when nobody has subscribed.
            If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangedEvent) Is Nothing) Then
                ' e.Row is cast directly, relying on every row coming from NewRowFromBuilder.
                RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanged(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied, so an exception thrown by a typed handler
            ' reaches the code that tried to change the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanging(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after a row is marked deleted, with e.Action telling which action caused it.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleted(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the delete is applied, mirroring OnRowChanging.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleting(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIORptWizardTemplateSaveGetListRow(ByVal row As paaDORDAVIORptWizardTemplateSaveGetListRow)
            ' Rows.Remove takes the row out of the collection entirely, unlike Delete, so no
            ' Deleted-state row remains for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes the table as an open sequence, not as named columns. The
            ' column layout itself lives in the DataSet schema added to xs further down.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its namespace and serializable schema. No
            ' data in it is used.
            Dim ds As dsClReportWizard = New dsClReportWizard()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any number of elements from the XML Schema namespace, so
            ' an inline schema may travel with the table.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which carries the row data and its change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the DataSet namespace and the typed table name, so a reader
            ' can map the XML back to this class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIORptWizardTemplateSaveGetListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is shared by every table of the DataSet, so several tables
            ' may try to add the same schema to one set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison only happens when the set already holds schemas under the same target
            ' namespace. Otherwise the schema goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate in the set
                    ' is serialized into s2 for a byte-for-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths cannot match, so the byte loop runs only for same-sized
                        ' candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while bytes agree. Example: two 100-byte
                            ' schemas that differ at the 40th byte stop with s1.Position at 40,
                            ' short of 100, so the search moves on to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means an identical schema is already
                            ' registered. Returning here avoids adding a duplicate, which the set
                            ' would reject.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching namespace exists or no candidate was byte-identical.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORptAttributeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptAttributeCalsavoRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass for new tables and rebound by InitVars after
        ''' cloning or deserialization. The typed properties and row accessors read them.
        ''' </summary>
        Private columnqRptAttGrp As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnAttribute As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name must match the name used in the DataSet schema and XML, since
            ' InitVars and serialization look columns and tables up by name.
            Me.TableName = "aaDORDAVIORptAttributeCalsavo"
            ' BeginInit and EndInit bracket InitClass, so column and constraint setup completes as
            ' one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string.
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
            ' The base constructor restores columns from serialized data and InitClass does not
            ' run. InitVars therefore rebinds the column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptAttGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptAttGrp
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttribute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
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
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptAttributeCalsavoRow
            Get
                ' An index outside 0 to Count minus 1 throws. A Deleted row can still be returned
                ' here.
                Return CType(Me.Rows(index),aaDORDAVIORptAttributeCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptAttributeCalsavoRowChanging As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptAttributeCalsavoRowChanged As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adding also enforces Constraint1 and the non-null columns, so a duplicate key or an
        ''' unset value throws and the row is left out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIORptAttributeCalsavoRow(ByVal row As aaDORDAVIORptAttributeCalsavoRow)
            ' The row must come from this table's NewaaDORDAVIORptAttributeCalsavoRow; a row that already
            ' belongs to a table is refused.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORptAttributeCalsavoRow(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String, ByVal Value As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORptAttributeCalsavoRow
            ' The array order must match the column order in InitClass: group, stock, fund,
            ' attribute, value, date, by. Example: calling this twice with "G1","S1","F1","Colour"
            ' throws ConstraintException on the second call, even if Value differs.
            Dim rowaaDORDAVIORptAttributeCalsavoRow As aaDORDAVIORptAttributeCalsavoRow = CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute, Value, KeyInDate, KeyInBy}
            ' Setting ItemArray also checks MaxLength and column types, so a 26-character
            ' Attribute fails here before Rows.Add.
            rowaaDORDAVIORptAttributeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIORptAttributeCalsavoRow)
            Return rowaaDORDAVIORptAttributeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRptAttGrpqStockCodeqFundCodeAttribute(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String) As aaDORDAVIORptAttributeCalsavoRow
            ' Find uses the primary key from Constraint1, so the values must come in key order:
            ' group, stock code, fund code, attribute. It returns Nothing when no row matches, and
            ' string comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute}),aaDORDAVIORptAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance from CreateInstance. InitVars then
            ' points the fields at the clone's own columns, so its typed properties do not read
            ' the original table's columns.
            Dim cln As aaDORDAVIORptAttributeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORptAttributeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table of the same type,
            ' which keeps clones and copies typed.
            Return New aaDORDAVIORptAttributeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Name lookups return Nothing for an absent column, so renaming a column in InitClass
            ' without changing the name here leaves its field unset.
            Me.columnqRptAttGrp = MyBase.Columns("qRptAttGrp")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAttribute = MyBase.Columns("Attribute")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The seven columns are added in the order that the value-list Add overload and
            ' ItemArray rely on.
            Me.columnqRptAttGrp = New Global.System.Data.DataColumn("qRptAttGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptAttGrp)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttribute)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes these four columns the table's primary key as well as a unique
            ' constraint. Rows that differ in any one of them, such as only in Attribute, may
            ' coexist.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptAttGrp, Me.columnqStockCode, Me.columnqFundCode, Me.columnAttribute}, true))
            ' Every column forbids DBNull, and a new row starts with DBNull in each. All seven
            ' values must therefore be set before the row is added.
            Me.columnqRptAttGrp.AllowDBNull = false
            Me.columnqRptAttGrp.MaxLength = 25
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAttribute.AllowDBNull = false
            Me.columnAttribute.MaxLength = 25
            Me.columnValue.AllowDBNull = false
            Me.columnValue.MaxLength = 150
            ' KeyInDate has no MaxLength because length limits apply only to string columns.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORptAttributeCalsavoRow() As aaDORDAVIORptAttributeCalsavoRow
            ' Like the other table's factory, this returns a detached typed row built by
            ' NewRowFromBuilder. The row must be filled and then added.
            Return CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The typed cast in NewaaDORDAVIORptAttributeCalsavoRow and in the Add overload works only
            ' because every row is built here as aaDORDAVIORptAttributeCalsavoRow.
            Return New aaDORDAVIORptAttributeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base table create arrays of the typed row class.
            Return GetType(aaDORDAVIORptAttributeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The untyped RowChanged event fires first, then the typed event, with e.Row cast
            ' without checking.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanged(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed. An exception from a typed handler propagates to
            ' the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanging(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
