' Defines two typed DataTables nested in the DsProAgyBo DataSet: a ten-column campaign table keyed
' by qCampaignCode and a one-column closing-date table. The parameterless constructor runs
' BeginInit, InitClass and EndInit, where InitClass builds the columns and their limits. InitVars
' re-binds the column fields by name after Clone or deserialization, when InitClass does not run.
' The DataTable base calls NewRowFromBuilder whenever it creates a row, so every row is of the
' typed row class. The OnRow* overrides pass each base notification on to a typed event.
' GetTypedTableSchema, the method the XmlSchemaProvider attribute names, builds an XML schema type
' and adds the DataSet schema to the set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentCampaignCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCampaignCalsavoRow)
            
            ''' <summary>
            ''' Creates the campaign columns in a fixed order, which sets their index positions, so
            ''' any ItemArray-based code must list values in this same order. Each column uses
            ''' MappingType.Element, so XML output writes every field as a child element.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndDate)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnUpfrontAdjRate = New Global.System.Data.DataColumn("UpfrontAdjRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontAdjRate)
                Me.columnCommAdjRate = New Global.System.Data.DataColumn("CommAdjRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdjRate)
                Me.columnCommCalcBasis = New Global.System.Data.DataColumn("CommCalcBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommCalcBasis)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The last argument, True, makes this unique constraint the table's primary key,
                ' so Rows.Find looks rows up by campaign code, and adding a second row with a code
                ' already present throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCampaignCode}, true))
                ' Every campaign column rejects DBNull. A row from New_AgentCampaignCalsavoRow must
                ' have all ten fields set before it is added, or the add throws
                ' NoNullAllowedException.
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.Unique = true
                ' A string value longer than 15 characters is rejected with ArgumentException when
                ' it is assigned; the string columns below have the same rule with their own
                ' limits of 500, 5, 10 and 50.
                Me.columnqCampaignCode.MaxLength = 15
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnStartDate.AllowDBNull = false
                Me.columnEndDate.AllowDBNull = false
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 5
                Me.columnUpfrontAdjRate.AllowDBNull = false
                Me.columnCommAdjRate.AllowDBNull = false
                Me.columnCommCalcBasis.AllowDBNull = false
                Me.columnCommCalcBasis.MaxLength = 10
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentCampaignCalsavoRow() As _AgentCampaignCalsavoRow
                ' NewRow builds the row through NewRowFromBuilder, so the cast cannot fail. The
                ' row stays detached and outside Rows until it is added.
                Return CType(Me.NewRow,_AgentCampaignCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every row it creates, including rows loaded,
                ' merged or cloned in, which is why indexers and casts elsewhere can assume the
                ' typed row class.
                Return New _AgentCampaignCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base uses this type when it builds row arrays, so arrays it returns hold
                ' _AgentCampaignCalsavoRow elements.
                Return GetType(_AgentCampaignCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first, so plain DataTable.RowChanged handlers see the change
                ' before the typed event does. The test reads VB's hidden backing field of the
                ' event so that no event-args object is allocated when nobody is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentCampaignCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentCampaignCalsavoRowChanged(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed. An exception thrown by a handler here
                ' stops the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentCampaignCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentCampaignCalsavoRowChanging(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is marked deleted, and handlers that read its current
                ' values get DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentCampaignCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentCampaignCalsavoRowDeleted(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its fields
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentCampaignCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentCampaignCalsavoRowDeleting(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentCampaignCalsavoRow(ByVal row As _AgentCampaignCalsavoRow)
                ' Removes the row from the collection at once instead of marking it Deleted, so
                ' afterwards no pending deletion is left in the table for later change processing.
                ' Use row.Delete when the deletion must be tracked.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type describes the table as a sequence of XSD-namespace content
                ' followed by one diffgram element, with the DataSet namespace and table type name
                ' as fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets any number of
                ' XSD-namespace elements appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentCampaignCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema set may already hold a schema for this target namespace, added by
                ' another typed table of the same DataSet. The candidates are compared byte for
                ' byte so that the schema is not added to the set twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' then written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets the same stream be reused for each candidate, so
                            ' bytes left from a longer earlier candidate cannot carry over.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without reading bytes. For
                            ' example, with s1 at 1200 bytes, a 1180-byte candidate is passed over
                            ' at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first mismatching byte or at the end of
                                ' s1. ReadByte advances both streams, so if byte 37 differs,
                                ' Position stops at 38, not 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding anything, and the Finally block still
                                ' closes both streams.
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
                ' Runs when the set has no schema for the namespace, or when no candidate matched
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
        Partial Public Class pvAgencyClosingDateHstSortDescDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvAgencyClosingDateHstSortDescRow)
            
            ''' <summary>
            ''' Cached reference to the ClosingDate column. InitClass sets it on construction and
            ''' InitVars sets it after Clone or deserialization.
            ''' </summary>
            Private columnClosingDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built. BeginInit and EndInit
                ' bracket the column setup so the table is initialized as one unit.
                Me.TableName = "pvAgencyClosingDateHstSortDesc"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values. Otherwise this table keeps taking them from whatever DataSet
                ' it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the field at the restored ClosingDate column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClosingDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if neither InitClass nor InitVars has run.
                    Return Me.columnClosingDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until changes are accepted, so
                    ' this can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvAgencyClosingDateHstSortDescRow
                Get
                    ' Throws IndexOutOfRangeException for an index outside 0 to Count - 1.
                    Return CType(Me.Rows(index),pvAgencyClosingDateHstSortDescRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the OnRow* overrides below, each only when it has
            ''' a subscriber.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowChanging As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowChanged As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowDeleting As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowDeleted As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvAgencyClosingDateHstSortDescRow(ByVal row As pvAgencyClosingDateHstSortDescRow)
                ' The row must be detached and must come from this table's NewRow. A row owned by
                ' another table is rejected with ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvAgencyClosingDateHstSortDescRow(ByVal ClosingDate As String) As pvAgencyClosingDateHstSortDescRow
                Dim rowpvAgencyClosingDateHstSortDescRow As pvAgencyClosingDateHstSortDescRow = CType(Me.NewRow,pvAgencyClosingDateHstSortDescRow)
                ' Passing Nothing in the array makes the column take its default, DBNull, which is
                ' accepted because AllowDBNull is left at its default here.
                Dim columnValuesArray() As Object = New Object() {ClosingDate}
                ' Assigning through ItemArray on a new detached row is accepted even though the
                ' column is ReadOnly. The ReadOnly check applies to later edits of rows that
                ' already hold original values.
                rowpvAgencyClosingDateHstSortDescRow.ItemArray = columnValuesArray
                ' A value longer than 30 characters is rejected with ArgumentException, and the
                ' row is not added.
                Me.Rows.Add(rowpvAgencyClosingDateHstSortDescRow)
                Return rowpvAgencyClosingDateHstSortDescRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance. InitVars then re-reads
                ' the column by name from the clone so its field points at the clone's own column,
                ' not at this table's.
                Dim cln As pvAgencyClosingDateHstSortDescDataTable = CType(MyBase.Clone,pvAgencyClosingDateHstSortDescDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this, so copies stay of this typed class.
                Return New pvAgencyClosingDateHstSortDescDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by name. If the table has no ClosingDate column, the field and
                ' ClosingDateColumn become Nothing.
                Me.columnClosingDate = MyBase.Columns("ClosingDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnClosingDate = New Global.System.Data.DataColumn("ClosingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClosingDate)
                ' ReadOnly blocks edits of ClosingDate on rows that already hold original values.
                ' New rows must get the value when they are built, as in
                ' AddpvAgencyClosingDateHstSortDescRow.
                Me.columnClosingDate.ReadOnly = true
                Me.columnClosingDate.MaxLength = 30
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvAgencyClosingDateHstSortDescRow() As pvAgencyClosingDateHstSortDescRow
                ' Returns a detached typed row. Set ClosingDate before the row has original
                ' values, because of the ReadOnly rule.
                Return CType(Me.NewRow,pvAgencyClosingDateHstSortDescRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Ensures that every row the base table creates, whether new, loaded or merged, is
                ' a pvAgencyClosingDateHstSortDescRow.
                Return New pvAgencyClosingDateHstSortDescRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvAgencyClosingDateHstSortDescRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers fire first. The typed event is raised only when it has a
                ' subscriber, which saves building the args object.
                MyBase.OnRowChanged(e)
                If (Not (Me.pvAgencyClosingDateHstSortDescRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvAgencyClosingDateHstSortDescRowChanged(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied. A handler that throws here prevents the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvAgencyClosingDateHstSortDescRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvAgencyClosingDateHstSortDescRowChanging(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already marked deleted here, so handlers cannot read its current
                ' values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvAgencyClosingDateHstSortDescRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvAgencyClosingDateHstSortDescRowDeleted(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so its ClosingDate can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvAgencyClosingDateHstSortDescRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvAgencyClosingDateHstSortDescRowDeleting(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvAgencyClosingDateHstSortDescRow(ByVal row As pvAgencyClosingDateHstSortDescRow)
                ' Takes the row out of the collection immediately, leaving no Deleted-state row
                ' behind for later change processing.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
