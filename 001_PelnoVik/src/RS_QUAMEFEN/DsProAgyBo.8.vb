' Defines the column layouts and row handling for two tables nested in the DsProAgyBo dataset. The
' first holds campaign records keyed uniquely by campaign code, with start and end dates, a
' category, two Double rates, a basis code and entry audit fields. The second holds a single
' read-only string column of closing dates. Each table creates its columns in InitClass and keeps
' them in fields, which InitVars refills by column name after cloning or deserialization. The
' shared schema method describes a table for XML serialization and adds the dataset schema to the
' caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentCampaignCalsavoDataTable
            Inherits TypedTableBase(Of _AgentCampaignCalsavoRow)
            
            ''' <summary>
            ''' Builds the ten columns in the order that fixes their ordinals, then applies the key
            ''' and the per-column limits. Positional access such as ItemArray depends on this
            ''' order, so inserting or reordering a column shifts every value after it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so it is written as a child element, not
                ' an attribute, when the table is serialized to XML.
                Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' StartDate, EndDate and KeyInDate are typed Date, so an assigned value is
                ' converted to Date and the assignment throws if it cannot be.
                Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnEndDate = New DataColumn("EndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndDate)
                Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                ' No range is set on the two adjustment rates, so the table itself accepts any
                ' Double, including zero and negatives.
                Me.columnUpfrontAdjRate = New DataColumn("UpfrontAdjRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontAdjRate)
                Me.columnCommAdjRate = New DataColumn("CommAdjRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdjRate)
                Me.columnCommCalcBasis = New DataColumn("CommCalcBasis", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommCalcBasis)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this constraint the primary key, so Rows.Find can look a
                ' row up by code. Adding a second row with a code already present, for example two
                ' rows with "C001", throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCampaignCode}, true))
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.Unique = true
                ' MaxLength is enforced on assignment: a 15-character code is accepted, while a
                ' 16-character one throws an ArgumentException instead of being truncated.
                Me.columnqCampaignCode.MaxLength = 15
                ' Every column in this table disallows DBNull, so a row can be added only once all
                ' ten values are set; a missing value fails at Rows.Add with a
                ' NoNullAllowedException.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnStartDate.AllowDBNull = false
                Me.columnEndDate.AllowDBNull = false
                Me.columnqAgentComCategory.AllowDBNull = false
                ' The category is limited to 5 characters and the basis to 10, while Description
                ' allows 500 and KeyInBy 50.
                Me.columnqAgentComCategory.MaxLength = 5
                Me.columnUpfrontAdjRate.AllowDBNull = false
                Me.columnCommAdjRate.AllowDBNull = false
                Me.columnCommCalcBasis.AllowDBNull = false
                Me.columnCommCalcBasis.MaxLength = 10
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns an unattached row of the typed class. Its constraints and null checks apply
            ''' only when it is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentCampaignCalsavoRow() As _AgentCampaignCalsavoRow
                ' The cast succeeds because NewRow builds its row through the NewRowFromBuilder
                ' override below.
                Return CType(Me.NewRow,_AgentCampaignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a fresh row, including during loads, so every
            ''' row in this table is a _AgentCampaignCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _AgentCampaignCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, so the base table can create arrays of the
            ''' typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_AgentCampaignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so the untyped RowChanged event is raised before the
            ''' typed one; both carry the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _AgentCampaignCalsavoRowChanged(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Changing is raised before the change is committed; an exception thrown from a
            ''' handler of either event propagates out of the edit and cancels it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _AgentCampaignCalsavoRowChanging(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _AgentCampaignCalsavoRowDeleted(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern for deletion: Deleting is raised while the row is still
            ''' intact, and Deleted after the row has been marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _AgentCampaignCalsavoRowDeleting(Me, New _AgentCampaignCalsavoRowChangeEvent(CType(e.Row,_AgentCampaignCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright rather than marking it Deleted, so no deletion
            ''' is left for a later update through a data adapter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentCampaignCalsavoRow(ByVal row As _AgentCampaignCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XML serializer calls a method of this shape through XmlSchemaProviderAttribute
            ''' to get the schema type for a table. Every path returns the same complex type; the
            ''' only side effect is that the dataset schema may be added to xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' processed laxly, with Decimal.MaxValue meaning unbounded, so an inline schema
                ' may precede the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once and takes the diffgram content,
                ' which carries the rows.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The two fixed attributes let the XML serializer map this complex type back to
                ' the dataset namespace and to the _AgentCampaignCalsavoDataTable class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentCampaignCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the whole dataset schema. Its TargetNamespace
                ' decides whether a matching schema may already be in xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The same dataset schema can be requested more than once, for example by several
                ' typed members, so the comparison below stops an identical copy from being added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1; each candidate in xs is then
                        ' written to s2 and compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate, so bytes from an
                            ' earlier, longer schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes; for
                            ' example, 2,048 bytes against 2,050 moves straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per test, so both positions
                                ' advance together, and stops at the first unequal pair or at the
                                ' end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 has reached its end after equal bytes, the candidate is
                                ' treated as identical and the type is returned without changing
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched, so the
                ' dataset schema is added and the same complex type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvAgencyClosingDateHstSortDescDataTable
            Inherits TypedTableBase(Of pvAgencyClosingDateHstSortDescRow)
            
            ''' <summary>
            ''' Holds the table's only column; InitClass and InitVars set it, and ClosingDateColumn
            ''' returns it as is.
            ''' </summary>
            Private columnClosingDate As DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, after TableName is set, so the column
            ''' is created while the table is in its initializing state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvAgencyClosingDateHstSortDesc"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Takes the name and settings of an existing table without adding any columns, so
            ''' columnClosingDate stays Nothing until InitVars runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' These comparisons read table.DataSet, so the source table must belong to a
                ' dataset. CaseSensitive, Locale and Namespace are copied only where the source
                ' differs from its dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so for example "en-US" and "fr-FR"
                ' differ and the source's locale is copied.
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
            
            ''' <summary>
            ''' Used when a serialized table is rebuilt; the base constructor restores the columns
            ''' and rows from info, and InitVars then points the field at the restored column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClosingDateColumn() As DataColumn
                Get
                    Return Me.columnClosingDate
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers by Browsable(false). Returns Rows.Count, which
            ''' includes rows marked Deleted whose deletion has not been accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' A plain positional cast over Rows; an index outside 0 to Count - 1 throws from the
            ''' underlying collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvAgencyClosingDateHstSortDescRow
                Get
                    Return CType(Me.Rows(index),pvAgencyClosingDateHstSortDescRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowChanging As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowChanged As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowDeleting As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvAgencyClosingDateHstSortDescRowDeleted As pvAgencyClosingDateHstSortDescRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing typed row, which must be detached and created by this table, or
            ''' Rows.Add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvAgencyClosingDateHstSortDescRow(ByVal row As pvAgencyClosingDateHstSortDescRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one step, then returns it so the caller keeps a
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvAgencyClosingDateHstSortDescRow(ByVal ClosingDate As String) As pvAgencyClosingDateHstSortDescRow
                Dim rowpvAgencyClosingDateHstSortDescRow As pvAgencyClosingDateHstSortDescRow = CType(Me.NewRow,pvAgencyClosingDateHstSortDescRow)
                ' ItemArray assigns by ordinal, so the single value lands in ClosingDate, the only
                ' column, and a string longer than 30 characters is rejected with an exception.
                Dim columnValuesArray() As Object = New Object() {ClosingDate}
                rowpvAgencyClosingDateHstSortDescRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvAgencyClosingDateHstSortDescRow)
                Return rowpvAgencyClosingDateHstSortDescRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into the instance supplied by CreateInstance.
            ''' InitVars then rebinds columnClosingDate to the clone's own column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pvAgencyClosingDateHstSortDescDataTable = CType(MyBase.Clone,pvAgencyClosingDateHstSortDescDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and similar base operations call this to get an instance of the typed class
            ''' rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvAgencyClosingDateHstSortDescDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up the column by the exact name "ClosingDate"; if a restored or cloned table
            ''' lacks that column, the field becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnClosingDate = MyBase.Columns("ClosingDate")
            End Sub
            
            ''' <summary>
            ''' Creates the single string column. Only the public constructor runs this; the other
            ''' construction paths rely on InitVars instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnClosingDate = New DataColumn("ClosingDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClosingDate)
                ' ReadOnly still lets a value be set on a detached row, as the Add overload does,
                ' but changing it after the row is in the table throws a ReadOnlyException.
                Me.columnClosingDate.ReadOnly = true
                ' Values longer than 30 characters are rejected, not truncated.
                Me.columnClosingDate.MaxLength = 30
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvAgencyClosingDateHstSortDescRow() As pvAgencyClosingDateHstSortDescRow
                Return CType(Me.NewRow,pvAgencyClosingDateHstSortDescRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates, whether through NewRow, the Add overload or a load,
            ''' comes through here as the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvAgencyClosingDateHstSortDescRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvAgencyClosingDateHstSortDescRow)
            End Function
            
            ''' <summary>
            ''' As in the campaign table, each override raises the base event first and then the
            ''' typed event, with the row cast to pvAgencyClosingDateHstSortDescRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvAgencyClosingDateHstSortDescRowChanged(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvAgencyClosingDateHstSortDescRowChanging(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvAgencyClosingDateHstSortDescRowDeleted(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvAgencyClosingDateHstSortDescRowDeleting(Me, New pvAgencyClosingDateHstSortDescRowChangeEvent(CType(e.Row,pvAgencyClosingDateHstSortDescRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so no deletion remains in
            ''' the table's pending changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvAgencyClosingDateHstSortDescRow(ByVal row As pvAgencyClosingDateHstSortDescRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
