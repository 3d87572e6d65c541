' Defines typed DataTable classes nested in the DsProGenBo DataSet. Each one exposes its columns
' as properties, builds and casts rows to its own row type, and re-raises row change and delete
' notifications as typed events. Columns are created once by InitClass in the public constructor,
' and the cached column fields are re-bound by name through InitVars after deserialization or
' Clone. A shared GetTypedTableSchema supplies the XML schema for a table. It also adds the whole
' DataSet schema to the caller's schema set, but skips that step when a byte-identical schema for
' the same namespace is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and registers the DataSet schema in xs.
            ''' The type is a sequence of any number of XML Schema elements followed by exactly one
            ''' diffgram element. Two fixed attributes tie it to the DataSet namespace and to this
            ''' table's type name. The same type object is returned whether or not the DataSet
            ''' schema was added, so callers always get a usable type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; nothing is kept from it after the method returns.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MaxOccurs of Decimal.MaxValue is how the schema object model expresses an
                ' unbounded upper limit, so zero or more inline schema elements are allowed.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with the default MaxOccurs of 1 means exactly one diffgram
                ' element must follow the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the DataSet's namespace, so a reader can
                ' check that the data belongs to this DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnComBrokerExpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace does the method
                ' look for a duplicate; otherwise it falls straight through to Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1; each candidate is then
                        ' serialized into s2 so the two can be compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from remaining and corrupting the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rejects a candidate without reading any bytes;
                            ' only same-length schemas get the byte-by-byte check.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until the end or the first differing
                                ' byte. For two 100-byte schemas that differ at byte 40, the loop
                                ' stops with s1.Position at 40, not 100, so the candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists. A schema whose namespace matches but
                ' whose bytes differ does not stop this Add.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_TaxGainsDisposalByFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_TaxGainsDisposalByFundRow)
            
            ''' <summary>
            ''' Column fields are cached so the typed properties avoid a name lookup; they are
            ''' Nothing until InitClass or InitVars assigns them.
            ''' </summary>
            Private columnDate As Global.System.Data.DataColumn
            
            Private columnFundCode As Global.System.Data.DataColumn
            
            Private columnRptGrp As Global.System.Data.DataColumn
            
            Private columnTotal As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its four columns; BeginInit and EndInit bracket InitClass
            ''' so the columns are set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_TaxGainsDisposalByFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns, so
            ''' the column fields stay Nothing until InitVars runs. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the source table's DataSet, so
            ''' matching values keep following the DataSet. The source table must belong to a
            ''' DataSet, or reading table.DataSet fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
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
            ''' The base constructor restores the columns from serialized data; InitVars then points
            ''' the cached fields at those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotal
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; it simply reports the number of rows in the Rows
            ''' collection.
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
            ''' Casts the stored row to the typed row class, which works because NewRowFromBuilder
            ''' makes every row of this table that type; an out-of-range index throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_TaxGainsDisposalByFundRow
                Get
                    Return CType(Me.Rows(index),sp_TaxGainsDisposalByFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching On overrides below, after
            ''' the base DataTable has handled the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowChanging As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowChanged As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowDeleting As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_TaxGainsDisposalByFundRowDeleted As sp_TaxGainsDisposalByFundRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing typed row; the row must not already belong to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The array order Date, FundCode, RptGrp,
            ''' Total must match the order in which InitClass adds the columns, because ItemArray
            ''' assigns values by ordinal position. A FundCode longer than 15 characters or an
            ''' RptGrp longer than 6 is rejected by the column MaxLength rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_TaxGainsDisposalByFundRow(ByVal _Date As Date, ByVal FundCode As String, ByVal RptGrp As String, ByVal Total As Double) As sp_TaxGainsDisposalByFundRow
                Dim rowsp_TaxGainsDisposalByFundRow As sp_TaxGainsDisposalByFundRow = CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
                Dim columnValuesArray() As Object = New Object() {_Date, FundCode, RptGrp, Total}
                rowsp_TaxGainsDisposalByFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_TaxGainsDisposalByFundRow)
                Return rowsp_TaxGainsDisposalByFundRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ''' then re-binds the cached column fields to the clone's own columns by name, so the
            ''' clone's properties do not point at this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_TaxGainsDisposalByFundDataTable = CType(MyBase.Clone,sp_TaxGainsDisposalByFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base DataTable create an instance of this typed class, rather than a
                ' plain DataTable, when it clones or copies.
                Return New sp_TaxGainsDisposalByFundDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the current Columns collection. A column that is not
            ''' present leaves its field Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnDate = MyBase.Columns("Date")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnRptGrp = MyBase.Columns("RptGrp")
                Me.columnTotal = MyBase.Columns("Total")
            End Sub
            
            ''' <summary>
            ''' Creates the four columns as element-mapped columns, in the order the Add overload
            ''' relies on. Only the Date column carries the extended properties that record its
            ''' property and variable names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
                Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
                Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
                MyBase.Columns.Add(Me.columnDate)
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnRptGrp = New Global.System.Data.DataColumn("RptGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp)
                Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotal)
                ' MaxLength limits string columns; for example, a 16-character FundCode is refused
                ' when it is assigned.
                Me.columnFundCode.MaxLength = 15
                Me.columnRptGrp.MaxLength = 6
                ' Total is marked read-only, so its value cannot be changed once a row belongs to
                ' the table; the Add overload sets it while the row is still detached.
                Me.columnTotal.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it is not part of the table
            ''' until it is passed to the row-adding method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_TaxGainsDisposalByFundRow() As sp_TaxGainsDisposalByFundRow
                Return CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
            End Function
            
            ''' <summary>
            ''' Overriding this makes NewRow and every internal row creation produce the typed row
            ''' class, which the casts in Item, Add and the event handlers depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_TaxGainsDisposalByFundRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable so that arrays of rows it creates
            ''' use that element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_TaxGainsDisposalByFundRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, which raises the untyped RowChanged event, then raises
            ''' the typed event only when a handler is attached, with the row cast to its typed
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanged(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the changing notification, which fires before the change is
            ''' committed to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanging(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern after a row has been marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleted(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern before a row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleting(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no delete is tracked for later change processing; the row must belong to
            ''' this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as the other table's
            ''' GetTypedTableSchema; only the fixed tableTypeName value differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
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
                ' Records this table's class name, so a schema reader can tell which typed table
                ' the data is meant for.
                attribute2.FixedValue = "sp_TaxGainsDisposalByFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte-identical DataSet schema already present under the same namespace causes
                ' an early return; any other case adds the schema below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 for each candidate so leftover bytes from a longer earlier
                            ' schema cannot make two streams look equal.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or the end of s1; the position
                                ' check afterwards decides whether every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed here whether the method returns early or falls
                        ' through to Add.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The DataSet schema is added when no byte-identical copy exists for its
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFinYearStartDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearStartRow)
            
            ''' <summary>
            ''' Names the table and creates its columns through InitClass, bracketed by BeginInit
            ''' and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetFinYearStart"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, prefix, capacity and any settings that differ from the source table's
            ''' DataSet; no columns are created, so column fields stay Nothing until InitVars runs.
            ''' The source table must belong to a DataSet.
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
            ''' Column data comes back through the base deserialization constructor; InitVars
            ''' re-binds the cached column fields by name afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which is Nothing until InitClass or InitVars has assigned
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearStartColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYearStart
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
