' Defines typed ADO.NET tables nested in the DsProAgyBo DataSet:
' spCalcCapitalInjSalesChargeDataTable with two Decimal columns, and
' _AgentCampaignCalsavoDataTable with ten columns and a lookup by qCampaignCode. Columns are
' created once in InitClass and held in private fields, which InitVars re-binds by column name
' whenever a table is cloned or deserialized. Rows come from NewRow, which calls the
' NewRowFromBuilder override so that every row is the matching typed row class, are filled through
' ItemArray in column order, and are added through Rows. Row events pass through overridden On*
' hooks that re-raise them as typed events. GetTypedTableSchema supplies the XML schema used when
' a table is serialized, adding the DataSet's schema to the caller's set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spCalcCapitalInjSalesChargeDataTable
            Inherits TypedTableBase(Of spCalcCapitalInjSalesChargeRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has handled the deletion, carrying the
            ''' row cast to its typed class and the original action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcCapitalInjSalesChargeRowDeleted As spCalcCapitalInjSalesChargeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier with NewspCalcCapitalInjSalesChargeRow. Rows.Add fires the
            ''' changing and changed events, which reach the typed events through the overrides
            ''' below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCalcCapitalInjSalesChargeRow(ByVal row As spCalcCapitalInjSalesChargeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. For example, (12.5D, 0.75D) yields a row
            ''' whose SalesCharge is 12.5 and whose SalesChargeTax is 0.75.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCalcCapitalInjSalesChargeRow(ByVal SalesCharge As Decimal, ByVal SalesChargeTax As Decimal) As spCalcCapitalInjSalesChargeRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim rowspCalcCapitalInjSalesChargeRow As spCalcCapitalInjSalesChargeRow = CType(Me.NewRow,spCalcCapitalInjSalesChargeRow)
                ' Value order must match column order from InitClass: SalesCharge first, then
                ' SalesChargeTax. Swapping the arguments would silently swap the stored amounts.
                Dim columnValuesArray() As Object = New Object() {SalesCharge, SalesChargeTax}
                ' Setting ItemArray while the row is still detached is what lets the read-only
                ' SalesCharge column receive its value.
                rowspCalcCapitalInjSalesChargeRow.ItemArray = columnValuesArray
                ' Rows.Add raises a ConstraintException if the row breaks a constraint on the
                ' table; in that case the row is not added.
                Me.Rows.Add(rowspCalcCapitalInjSalesChargeRow)
                Return rowspCalcCapitalInjSalesChargeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the schema but
                ' not the data. The cast is valid because CreateInstance returns this class.
                Dim cln As spCalcCapitalInjSalesChargeDataTable = CType(MyBase.Clone,spCalcCapitalInjSalesChargeDataTable)
                ' The cloned table has its own DataColumn objects, so the field references must be
                ' looked up again by name or the typed accessors would still point at this table's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy so that copies are this typed class rather than
                ' a plain DataTable.
                Return New spCalcCapitalInjSalesChargeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The name indexer returns Nothing for an unknown column, so a renamed column
                ' leaves its field Nothing instead of throwing.
                Me.columnSalesCharge = MyBase.Columns("SalesCharge")
                Me.columnSalesChargeTax = MyBase.Columns("SalesChargeTax")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' With MappingType.Element the column is written as a child element in XML. The
                ' Nothing expression makes it a stored column rather than a computed one.
                Me.columnSalesCharge = New DataColumn("SalesCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesCharge)
                Me.columnSalesChargeTax = New DataColumn("SalesChargeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesChargeTax)
                ' Assigning SalesCharge on a row that is already in the table throws
                ' ReadOnlyException, so the value has to be set at creation, as the value-array
                ' Add overload does.
                Me.columnSalesCharge.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The returned row is detached: it has the table's schema but is not in Rows until it
            ''' is passed to AddspCalcCapitalInjSalesChargeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCalcCapitalInjSalesChargeRow() As spCalcCapitalInjSalesChargeRow
                Return CType(Me.NewRow,spCalcCapitalInjSalesChargeRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates passes through here, which is what keeps the typed
            ''' casts in the other methods valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spCalcCapitalInjSalesChargeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class to use when it builds row arrays for this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCalcCapitalInjSalesChargeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so that plain DataTable listeners see the change before
            ''' typed listeners do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The test reads the event's backing delegate, so no event-args object is built
                ' when nobody has subscribed.
                If (Not (Me.spCalcCapitalInjSalesChargeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowChanged(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed. A typed handler that throws here stops the
            ''' change, because the exception propagates out of the row operation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowChanging(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been deleted. By then the row's current values can no longer
            ''' be read, only its original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowDeleted(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a deletion takes effect, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowDeleting(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it deleted, so
            ''' a later update sees no pending deletion for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCalcCapitalInjSalesChargeRow(ByVal row As spCalcCapitalInjSalesChargeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called by XML serialization through the schema-provider attribute. It returns a type
            ''' made of wildcard content plus two fixed attributes, and makes sure the DataSet
            ''' schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' First wildcard: any number of elements, from zero upward, from the XML Schema
                ' namespace, validated laxly. This is where an inline schema can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace, which carries
                ' the table's rows and their change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tell a reader which DataSet namespace and which typed
                ' table class the content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCalcCapitalInjSalesChargeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet. Its target namespace is the key used to check
                ' whether xs already holds it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas under that namespace, each one is serialized and
                ' compared with this one so that the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The second stream is emptied for each candidate so that bytes from
                            ' an earlier schema cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length are skipped without a byte-by-byte
                            ' compare.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until a pair of bytes differs or s1
                                ' is exhausted. For example, with two 500-byte streams that differ
                                ' at the first byte, s1.Position ends at 1, not 500, so the next
                                ' schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The method then
                                ' returns without adding, leaving xs unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the comparison
                        ' returns early or runs through every schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema under the namespace matched, or when the namespace was
                ' absent from xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentCampaignCalsavoDataTable
            Inherits TypedTableBase(Of _AgentCampaignCalsavoRow)
            
            ''' <summary>
            ''' This field and the nine below are assigned in InitVars from the table's columns and
            ''' exposed through the read-only Column properties. They hold references only; the
            ''' column values live in each row.
            ''' </summary>
            Private columnqCampaignCode As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnStartDate As DataColumn
            
            Private columnEndDate As DataColumn
            
            Private columnqAgentComCategory As DataColumn
            
            Private columnUpfrontAdjRate As DataColumn
            
            Private columnCommAdjRate As DataColumn
            
            Private columnCommCalcBasis As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' The parameterless constructor builds the full schema. Running InitClass between
            ''' BeginInit and EndInit treats the column setup as a single initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentCampaignCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, never columns or rows. It reads table.DataSet, so
            ''' the source table is expected to belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise the new table keeps its own inherited
                ' default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their culture name strings rather than as objects.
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
            ''' Deserialization constructor. The base class restores schema and data from info, and
            ''' InitVars then binds the column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontAdjRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontAdjRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjRateColumn() As DataColumn
                Get
                    Return Me.columnCommAdjRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommCalcBasisColumn() As DataColumn
                Get
                    Return Me.columnCommCalcBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids. The value equals Rows.Count, which also counts
            ''' rows marked deleted but not yet accepted.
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
            ''' Default property, so table(i) returns the i-th row already cast. An index outside 0
            ''' to Count - 1 makes the Rows indexer throw IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCampaignCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentCampaignCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events use the typed handler delegate, so subscribers receive an
            ''' _AgentCampaignCalsavoRow rather than a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowChanging As _AgentCampaignCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowChanged As _AgentCampaignCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowDeleting As _AgentCampaignCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowDeleted As _AgentCampaignCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from NewRow. The row must not already belong to a table, or
            ''' Rows.Add rejects it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCampaignCalsavoRow(ByVal row As _AgentCampaignCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from ten values in column order. For example, passing
            ''' StartDate and EndDate in swapped positions stores them swapped, because nothing
            ''' checks the order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentCampaignCalsavoRow(ByVal qCampaignCode As String, ByVal Description As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAgentComCategory As String, ByVal UpfrontAdjRate As Double, ByVal CommAdjRate As Double, ByVal CommCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentCampaignCalsavoRow
                Dim row_AgentCampaignCalsavoRow As _AgentCampaignCalsavoRow = CType(Me.NewRow,_AgentCampaignCalsavoRow)
                ' The array order must match the column order that InitVars binds: qCampaignCode,
                ' Description, StartDate, EndDate, qAgentComCategory, UpfrontAdjRate, CommAdjRate,
                ' CommCalcBasis, KeyInBy, KeyInDate.
                Dim columnValuesArray() As Object = New Object() {qCampaignCode, Description, StartDate, EndDate, qAgentComCategory, UpfrontAdjRate, CommAdjRate, CommCalcBasis, KeyInBy, KeyInDate}
                row_AgentCampaignCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_AgentCampaignCalsavoRow)
                Return row_AgentCampaignCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the table's primary key and returns Nothing when no row matches.
            ''' Rows.Find throws MissingPrimaryKeyException if the table has no primary key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCampaignCode(ByVal qCampaignCode As String) As _AgentCampaignCalsavoRow
                ' The key array has exactly one element, so the lookup only works while the
                ' primary key is the single qCampaignCode column.
                Return CType(Me.Rows.Find(New Object() {qCampaignCode}),_AgentCampaignCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As in the other table, the clone's columns are new objects, and InitVars
                ' re-binds the fields to them by name.
                Dim cln As _AgentCampaignCalsavoDataTable = CType(MyBase.Clone,_AgentCampaignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy so that copies stay
                ' _AgentCampaignCalsavoDataTable instances.
                Return New _AgentCampaignCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name. A column missing from the table, such as
                ' after a schema change, leaves its field and Column property Nothing.
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnEndDate = MyBase.Columns("EndDate")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnUpfrontAdjRate = MyBase.Columns("UpfrontAdjRate")
                Me.columnCommAdjRate = MyBase.Columns("CommAdjRate")
                Me.columnCommCalcBasis = MyBase.Columns("CommCalcBasis")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
