' Defines typed DataTable classes nested in the DsProGenBo DataSet and the XML schema hook for one
' more table type. Each table builds its columns once at construction and keeps a reference to
' each in a field. It offers typed row access, add and remove helpers, and typed row-change events
' that wrap the base DataTable notifications. Each GetTypedTableSchema returns a schema type made
' of two lax wildcards and two fixed attributes. It also adds the whole DataSet schema to the
' caller's XmlSchemaSet unless a byte-identical copy is already registered. The deserialization
' constructors and Clone depend on InitVars to re-find the column fields by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
        
        ''' <summary>
        ''' Builds the XML schema complex type that describes this table for XML serialization. It
        ''' also registers the DataSet's schema in xs and skips the registration if an identical
        ''' schema is already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema,
            ' so each call pays for building a full DataSet.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, such
            ' as an inline schema, ahead of the data. Lax processing validates an element only
            ' where a declaration for it is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard leaves MaxOccurs at its default, so it requires exactly one
            ' element from the diffgram namespace, which carries the data.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the type to the DataSet's namespace, so a reader
            ' can match this type to the right DataSet.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName attribute records which typed table class the content
            ' belongs to.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionTrnComBrokerExpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable describes the whole DataSet, not just this table, so every
            ' table type that runs this method produces the same schema. The check below stops it
            ' from being added more than once.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds a schema for this target
            ' namespace. Otherwise the method goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each registered schema is then
                    ' rewritten into s2, which SetLength(0) empties before each write.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter, because schemas whose written
                        ' forms differ in length cannot be byte-identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step until a byte differs or s1 runs out.
                            ' For two 500-byte streams that differ at the 120th byte, the loop
                            ' stops with s1.Position at 120, not 500, so they do not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The position reaches the length only when every byte matched. An
                            ' identical schema is then already registered, so the type is returned
                            ' without adding another copy.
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
            ' This line is reached when no schema exists for the namespace or none of them matched
            ' byte for byte.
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
        Inherits TypedTableBase(Of sp_TaxGainsDisposalByFundRow)
        
        ''' <summary>
        ''' The column fields let the typed properties skip lookups by name. InitClass sets them on
        ''' normal construction, and InitVars sets them after deserialization or Clone.
        ''' </summary>
        Private columnDate As DataColumn
        
        Private columnFundCode As DataColumn
        
        Private columnRptGrp As DataColumn
        
        Private columnTotal As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that the columns are set up as one
            ' initialization step.
            MyBase.New
            Me.TableName = "sp_TaxGainsDisposalByFund"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table but creates no columns.
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values; otherwise they come from whichever DataSet this table joins.
            ' table.DataSet is dereferenced, so the source table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as CultureInfo objects.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars must then re-find the column fields, or the column properties would return
            ' Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateColumn() As DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptGrpColumn() As DataColumn
            Get
                Return Me.columnRptGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts the entries in Rows, which can include rows marked deleted that have not
                ' been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_TaxGainsDisposalByFundRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table the
                ' typed row class. An index out of range fails inside Rows.
                Return CType(Me.Rows(index),sp_TaxGainsDisposalByFundRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below. Each runs after the base
        ''' DataTable notification for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_TaxGainsDisposalByFundRowChanging As sp_TaxGainsDisposalByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_TaxGainsDisposalByFundRowChanged As sp_TaxGainsDisposalByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_TaxGainsDisposalByFundRowDeleting As sp_TaxGainsDisposalByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_TaxGainsDisposalByFundRowDeleted As sp_TaxGainsDisposalByFundRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_TaxGainsDisposalByFundRow(ByVal _Date As Date, ByVal FundCode As String, ByVal RptGrp As String, ByVal Total As Double) As sp_TaxGainsDisposalByFundRow
            ' The array order must match the column order set in InitClass: Date, FundCode,
            ' RptGrp, Total. A FundCode longer than 15 characters or an RptGrp longer than 6 is
            ' rejected by the column's MaxLength.
            Dim rowsp_TaxGainsDisposalByFundRow As sp_TaxGainsDisposalByFundRow = CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
            Dim columnValuesArray() As Object = New Object() {_Date, FundCode, RptGrp, Total}
            rowsp_TaxGainsDisposalByFundRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_TaxGainsDisposalByFundRow)
            Return rowsp_TaxGainsDisposalByFundRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new table through CreateInstance. InitVars then points
            ' the clone's fields at the clone's own columns instead of leaving them unset.
            Dim cln As sp_TaxGainsDisposalByFundDataTable = CType(MyBase.Clone,sp_TaxGainsDisposalByFundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Makes base-class operations that create new tables, such as Clone, produce this
            ' typed class.
            Return New sp_TaxGainsDisposalByFundDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name. A column renamed in InitClass but not here would leave
            ' its field Nothing.
            Me.columnDate = MyBase.Columns("Date")
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnRptGrp = MyBase.Columns("RptGrp")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added sets the ItemArray order that the
            ' value-based Add overload relies on.
            Me.columnDate = New DataColumn("Date", GetType(Date), Nothing, MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnFundCode = New DataColumn("FundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            Me.columnRptGrp = New DataColumn("RptGrp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrp)
            Me.columnTotal = New DataColumn("Total", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            ' The constraints are applied after all columns exist. Values that exceed a MaxLength
            ' are rejected on assignment.
            Me.columnFundCode.MaxLength = 15
            Me.columnRptGrp.MaxLength = 6
            ' Total cannot be changed once a row is in the table, so its value has to be supplied
            ' when the row is created.
            Me.columnTotal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_TaxGainsDisposalByFundRow() As sp_TaxGainsDisposalByFundRow
            ' Returns a detached typed row. It becomes part of the table only after it is passed
            ' to Addsp_TaxGainsDisposalByFundRow.
            Return CType(Me.NewRow,sp_TaxGainsDisposalByFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates goes through this factory. That keeps the casts in Item
            ' and in the event handlers valid.
            Return New sp_TaxGainsDisposalByFundRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds.
            Return GetType(sp_TaxGainsDisposalByFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when it has subscribers;
            ' the field ending in Event is the delegate Visual Basic keeps behind the event.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_TaxGainsDisposalByFundRowChangedEvent) Is Nothing) Then
                ' The row is cast to the typed row class, and the original action is passed on
                ' unchanged.
                RaiseEvent sp_TaxGainsDisposalByFundRowChanged(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_TaxGainsDisposalByFundRowChangingEvent) Is Nothing) Then
                ' Fires before a change is committed, so a subscriber that throws here can stop
                ' the change.
                RaiseEvent sp_TaxGainsDisposalByFundRowChanging(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_TaxGainsDisposalByFundRowDeletedEvent) Is Nothing) Then
                ' Raised after the row is marked deleted, so its current values can no longer be
                ' read through the row.
                RaiseEvent sp_TaxGainsDisposalByFundRowDeleted(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_TaxGainsDisposalByFundRowDeletingEvent) Is Nothing) Then
                ' Fires before the deletion, while the row's values can still be read.
                RaiseEvent sp_TaxGainsDisposalByFundRowDeleting(Me, New sp_TaxGainsDisposalByFundRowChangeEvent(CType(e.Row,sp_TaxGainsDisposalByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_TaxGainsDisposalByFundRow(ByVal row As sp_TaxGainsDisposalByFundRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' deleted, so no deleted version remains to be reported later.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Works the same way as the schema builder earlier in the file. Only the fixed
            ' tableTypeName value differs, so both table types register the same DataSet schema
            ' once between them.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value must match this class's name so a reader can tell which table type the
            ' XML describes.
            attribute2.FixedValue = "sp_TaxGainsDisposalByFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The streams are compared byte by byte in step. Equal lengths with no
                            ' differing byte means the schema is already in xs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early, falls through to
                    ' Add, or throws while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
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
        Inherits TypedTableBase(Of sp_GetFinYearStartRow)
        
        ''' <summary>
        ''' The only column field of this table. InitVars fills it again after deserialization so
        ''' YearStartColumn does not return Nothing.
        ''' </summary>
        Private columnYearStart As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass, inside the BeginInit and EndInit bracket,
            ' the same way as the other table's constructor.
            MyBase.New
            Me.TableName = "sp_GetFinYearStart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Follows the same copy rules as the other table's copy constructor. Settings equal to
            ' the DataSet's are left to be inherited, and the source table must belong to a
            ' DataSet.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' After the base class restores the serialized state, InitVars re-finds the column
            ' field by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YearStartColumn() As DataColumn
            Get
                Return Me.columnYearStart
            End Get
        End Property
        
        ''' <summary>
        ''' These typed counterparts of the base row events let handlers receive
        ''' sp_GetFinYearStartRow values without casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowChanging As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowChanged As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowDeleting As sp_GetFinYearStartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetFinYearStartRowDeleted As sp_GetFinYearStartRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
