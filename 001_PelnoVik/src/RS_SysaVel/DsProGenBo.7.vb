' Partial typed DataSet with nested typed tables that hold rows returned by stored procedures and
' describe themselves to XML serialization. A table's public constructor runs InitClass between
' BeginInit and EndInit, which builds the columns and stores them in private fields. After
' deserialization or Clone, InitVars rebinds those same fields by column name, so the names in
' InitClass and InitVars must stay identical. Row notifications first run the DataTable base
' handlers and then re-raise as typed events carrying the typed row. Each GetTypedTableSchema
' returns a wrapper XML type and registers the DataSet schema in the caller's XmlSchemaSet unless
' an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any number of XML Schema
            ''' elements followed by one required diffgram element, both validated laxly, plus two
            ''' fixed attributes that name the DataSet namespace and this table class. The DataSet
            ''' schema is then added to the caller's set, unless a schema already registered under
            ''' the same target namespace serializes to the same bytes, so repeated calls do not
            ''' register it twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue acts as an unbounded maxOccurs, so any number of schema
                ' elements may precede the diffgram.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 makes the diffgram element required, and it must come after the
                ' optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet namespace binds this type to that exact
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnComBrokerExpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison only happens when the set already holds a schema for this target
                ' namespace; otherwise control falls through to the plain Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' then compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from the
                            ' previous candidate never take part in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; for example, a 1200-byte
                            ' candidate against a 1201-byte s1 is skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams and stops at the
                                ' first differing pair or when s1 is used up; the loop body is
                                ' intentionally empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the existing schema is
                                ' kept and the type is returned without calling xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_TaxGainsDisposalByFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_TaxGainsDisposalByFundRow)
            
            ''' <summary>
            ''' Cached column references. InitClass sets them when it builds the columns, and
            ''' InitVars resets them by name after deserialization or Clone; they are Nothing until
            ''' one of those has run.
            ''' </summary>
            Private columnDate As Global.System.Data.DataColumn
            
            Private columnFundCode As Global.System.Data.DataColumn
            
            Private columnRptGrp As Global.System.Data.DataColumn
            
            Private columnTotal As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then builds the columns inside BeginInit/EndInit so their
            ''' addition is treated as table initialization.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two different CultureInfo objects
                ' for the same culture count as equal and are not copied.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which is Nothing if the table has no column named "Date"
            ''' when InitVars runs.
            ''' </summary>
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
            ''' Counts every row in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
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
            ''' Rows supplies index checking, so an out-of-range index throws from the collection.
            ''' The cast succeeds because NewRowFromBuilder makes every row of this table a typed
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_TaxGainsDisposalByFundRow
                Get
                    Return CType(Me.Rows(index),sp_TaxGainsDisposalByFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised from the On* overrides below
            ''' after the base handlers have run.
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
            ''' Adds a row made by this table's NewRow or Newsp_TaxGainsDisposalByFundRow; the row
            ''' collection rejects a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one step. The array order Date, FundCode, RptGrp,
            ''' Total must match the column order in InitClass, because ItemArray assigns values by
            ''' position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_TaxGainsDisposalByFundRow(ByVal _Date As Date, ByVal FundCode As String, ByVal RptGrp As String, ByVal Total As Double) As sp_TaxGainsDisposalByFundRow
                ' NewRow goes through NewRowFromBuilder, so the result is already a
                ' sp_TaxGainsDisposalByFundRow and the cast succeeds.
                Dim rowsp_TaxGainsDisposalByFundRow As sp_TaxGainsDisposalByFundRow = CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
                Dim columnValuesArray() As Object = New Object() {_Date, FundCode, RptGrp, Total}
                ' Values are checked against the column constraints as they are set; for example,
                ' a FundCode longer than 15 characters or an RptGrp longer than 6 is rejected.
                rowsp_TaxGainsDisposalByFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_TaxGainsDisposalByFundRow)
                Return rowsp_TaxGainsDisposalByFundRow
            End Function
            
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
                Return New sp_TaxGainsDisposalByFundDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnDate = MyBase.Columns("Date")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnRptGrp = MyBase.Columns("RptGrp")
                Me.columnTotal = MyBase.Columns("Total")
            End Sub
            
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
                ' Length limits are enforced when values are set: a 15-character FundCode is
                ' accepted and a 16-character one is rejected.
                Me.columnFundCode.MaxLength = 15
                Me.columnRptGrp.MaxLength = 6
                ' Total is marked read-only, so the column refuses later edits to that value
                ' through a row.
                Me.columnTotal.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's schema; it appears in Rows only after
            ''' it is passed to Addsp_TaxGainsDisposalByFundRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_TaxGainsDisposalByFundRow() As sp_TaxGainsDisposalByFundRow
                Return CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_TaxGainsDisposalByFundRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_TaxGainsDisposalByFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanged(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowChanging(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleted(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_TaxGainsDisposalByFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_TaxGainsDisposalByFundRowDeleting(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XmlSchemaProviderAttribute on this class names this method. It works exactly as
            ''' the method on the table above, except that tableTypeName is fixed to this table's
            ''' class name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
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
                attribute2.FixedValue = "sp_TaxGainsDisposalByFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is already present, s1 holds the DataSet schema and
                ' each registered schema is compared with it byte by byte, after a length check.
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
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full pass over s1 is taken as a match, so the set is left
                                ' unchanged.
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
                ' No match was found, so the DataSet schema is registered before the type is
                ' returned.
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
            ''' Names the table "sp_GetFinYearStart" and builds its columns inside
            ''' BeginInit/EndInit, following the same construction pattern as the table above.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached YearStart column, which stays Nothing until the column has been
            ''' built or bound by name.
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
