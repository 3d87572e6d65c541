' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: one holds limit rows
' keyed by LimitType and ABFCorpEvent, with a LimitPercentage and who keyed the row in and when,
' and the other, _CollateParam, holds Task_ID, Report_ID, Parameter and Sequence rows. A new table
' builds its columns and constraints in InitClass, while InitVars rebinds the column fields by
' name whenever columns come from elsewhere, as after Clone or deserialization. Rows come from
' NewRow, which goes through NewRowFromBuilder, so every row the Add, Find and Item members cast
' is of the typed row class. Base row-change notifications are re-raised as typed events.
' GetTypedTableSchema supplies the XML schema used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace RS_Common
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base handling, with the row cast to the typed
            ''' row class and the action from the base event arguments.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowDeleting As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is already in the deleted state, so its
            ''' current values can no longer be read through the row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowDeleted As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal row As aaDORDAVIOPriceChangeLimitCalsavoRow)
                ' The row must come from this table's NewRow; a row that belongs to another table
                ' or is already in this one makes Rows.Add throw, and so does a row whose
                ' LimitType and ABFCorpEvent pair is already present.
                MyBase.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal LimitType As String, ByVal ABFCorpEvent As String, ByVal LimitPercentage As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOPriceChangeLimitCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot
                ' fail.
                Dim rowaaDORDAVIOPriceChangeLimitCalsavoRow As aaDORDAVIOPriceChangeLimitCalsavoRow = CType(Me.NewRow,aaDORDAVIOPriceChangeLimitCalsavoRow)
                ' ItemArray assigns by position, so the order here must match the column order
                ' InitClass creates: LimitType, ABFCorpEvent, LimitPercentage, KeyInDate, KeyInBy.
                Dim columnValuesArray() As Object = New Object() {LimitType, ABFCorpEvent, LimitPercentage, KeyInDate, KeyInBy}
                rowaaDORDAVIOPriceChangeLimitCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked here, not when ItemArray is set: a duplicate key pair, a
                ' Nothing value in a non-null column or a string over its MaxLength throws and the
                ' row is not added.
                Me.Rows.Add(rowaaDORDAVIOPriceChangeLimitCalsavoRow)
                Return rowaaDORDAVIOPriceChangeLimitCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByLimitTypeABFCorpEvent(ByVal LimitType As String, ByVal ABFCorpEvent As String) As aaDORDAVIOPriceChangeLimitCalsavoRow
                ' Rows.Find searches by the primary key that InitClass sets on LimitType then
                ' ABFCorpEvent, so the values must be passed in that order; it returns Nothing
                ' when no row matches.
                Return CType(Me.Rows.Find(New Object() {LimitType, ABFCorpEvent}),aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and then copies this
                ' table's schema into it.
                Dim cln As aaDORDAVIOPriceChangeLimitCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOPriceChangeLimitCalsavoDataTable)
                ' Rebinds the copy's column fields by name to the copy's own columns, so its typed
                ' column members refer to the clone rather than to any other table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs an empty table of the same type, for
                ' example during Clone.
                Return New aaDORDAVIOPriceChangeLimitCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns looked up by a name that is absent come back as Nothing, so any rename
                ' in InitClass must be repeated here.
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnABFCorpEvent = MyBase.Columns("ABFCorpEvent")
                Me.columnLimitPercentage = MyBase.Columns("LimitPercentage")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Builds the schema of a new table; columns are added in the same order the Add
                ' overload fills through ItemArray.
                Me.columnLimitType = New Global.System.Data.DataColumn("LimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnABFCorpEvent = New Global.System.Data.DataColumn("ABFCorpEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnABFCorpEvent)
                Me.columnLimitPercentage = New Global.System.Data.DataColumn("LimitPercentage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitPercentage)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this two-column constraint the primary key, which
                ' FindByLimitTypeABFCorpEvent relies on; for example, adding a second row with the
                ' same LimitType and ABFCorpEvent as an existing row raises a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLimitType, Me.columnABFCorpEvent}, true))
                Me.columnLimitType.AllowDBNull = false
                ' Values longer than the MaxLength are rejected when assigned; an 11-character
                ' LimitType fails here, as does a 6-character ABFCorpEvent or a 21-character
                ' KeyInBy.
                Me.columnLimitType.MaxLength = 10
                Me.columnABFCorpEvent.AllowDBNull = false
                Me.columnABFCorpEvent.MaxLength = 5
                Me.columnLimitPercentage.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOPriceChangeLimitCalsavoRow() As aaDORDAVIOPriceChangeLimitCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow return the typed row, which the CType casts in
                ' NewaaDORDAVIOPriceChangeLimitCalsavoRow and the Add methods rely on.
                Return New aaDORDAVIOPriceChangeLimitCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table as the class of the rows it holds.
                Return GetType(aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base method runs first, so handlers of the untyped RowChanged event see the
                ' change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowChanged(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is applied, with the same typed wrapping as
                ' OnRowChanged.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowChanging(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowDeleted(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Deleting event fires while the row's values are still readable, so
                ' handlers that need them must use this event, not Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowDeleting(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal row As aaDORDAVIOPriceChangeLimitCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once, so unlike Delete it
                ' leaves no pending deletion behind, and the Deleting and Deleted events still
                ' fire.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any schema element followed by a
                ' diffgram, marked with this DataSet's namespace and the table type name, and
                ' makes sure the DataSet's own schema is in xs exactly once.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' with lax validation.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one diffgram element; its maximum count is
                ' not set here.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value means serialized data must carry exactly this DataSet's
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOPriceChangeLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are candidates for being duplicates
                ' of the DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; s2 is reused and reset for
                        ' each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte walk runs
                            ' only on equal lengths: for example, two 500-byte streams that first
                            ' differ at byte 120 stop the loop with s1 at position 121, not 500,
                            ' so the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the two ReadByte calls in the
                                ' condition advance both streams in step.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the walk has reached the end of s1, the candidate counts as
                                ' already present, and the type is returned without adding the
                                ' schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _CollateParamDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass, and the columns are built between BeginInit
                ' and EndInit, the table's initialization bracket.
                MyBase.New
                Me.TableName = "_CollateParam"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies only table-level settings, not columns or rows, and reads table.DataSet,
                ' so the source table must belong to a DataSet.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet; otherwise this table keeps its own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names; for example, a table set to fr-FR
                ' inside a DataSet set to en-US gets fr-FR here.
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
                ' The base constructor restores the columns from the serialized data, and only
                ' then can InitVars find them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Task_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTask_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Report_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReport_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParameter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSequence
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count; Browsable(False) hides this property from designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamRow
                Get
                    ' The row at a zero-based position in Rows, cast to the typed row, so valid
                    ' indexes run from 0 to Count - 1.
                    Return CType(Me.Rows(index),_CollateParamRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row of _CollateParam changes, by the same typed re-raising pattern
            ''' as the limit table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowChanging As _CollateParamRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowChanged As _CollateParamRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowDeleting As _CollateParamRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowDeleted As _CollateParamRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_CollateParamRow(ByVal row As _CollateParamRow)
                ' Same rules as the limit table's Add: the row must come from this table's NewRow
                ' and must not already be in a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamRow(ByVal Task_ID As Integer, ByVal Report_ID As String, ByVal Parameter As String, ByVal Sequence As Integer) As _CollateParamRow
                Dim row_CollateParamRow As _CollateParamRow = CType(Me.NewRow,_CollateParamRow)
                ' Positional values: Task_ID, Report_ID, Parameter, Sequence, in the column order
                ' InitVars looks up.
                Dim columnValuesArray() As Object = New Object() {Task_ID, Report_ID, Parameter, Sequence}
                row_CollateParamRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamRow)
                Return row_CollateParamRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTask_IDReport_ID(ByVal Task_ID As Integer, ByVal Report_ID As String) As _CollateParamRow
                ' Key values go in the order Task_ID then Report_ID; the result is Nothing when no
                ' row has that pair.
                Return CType(Me.Rows.Find(New Object() {Task_ID, Report_ID}),_CollateParamRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The copy's column fields are rebound by InitVars, as in the limit table's Clone.
                Dim cln As _CollateParamDataTable = CType(MyBase.Clone,_CollateParamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class to create an empty _CollateParamDataTable, as during
                ' Clone.
                Return New _CollateParamDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the fields by column name, so the names must match those the table was
                ' built or deserialized with, or the fields stay Nothing.
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnReport_ID = MyBase.Columns("Report_ID")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnSequence = MyBase.Columns("Sequence")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
