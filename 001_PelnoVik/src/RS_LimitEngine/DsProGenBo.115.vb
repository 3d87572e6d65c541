' Defines part of the typed DataSet DsProGenBo: nested typed DataTables whose rows, events and XML
' schema are typed to each table. Rows are created through NewRowFromBuilder, so every row a table
' holds has its typed row class, which the casts in the indexer, Clone and the OnRow overrides
' rely on. Each OnRow override runs the base DataTable handling first and then raises a matching
' typed event. GetTypedTableSchema serves XML serialization: it returns a wrapper type for one
' table and adds the dataset schema to the caller's schema set, unless a byte-equal copy is
' already there. spRollPendingListDataTable defines no columns, while LorvoVexMasterExtDataTable
' keeps one DataColumn field per column.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FENNODEX_AIMS_CAVCDataTable
            Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
            
            ''' <summary>
            ''' Every row this table creates is a FENNODEX_AIMS_CAVCRow, which lets the CType casts
            ''' in the event overrides succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FENNODEX_AIMS_CAVCRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the same row class that NewRowFromBuilder constructs. The base table uses
            ''' this type for its row arrays, so the two overrides have to change together.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FENNODEX_AIMS_CAVCRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers run before typed ones. The
            ''' check on the hidden event field means no FENNODEX_AIMS_CAVCRowChangeEvent is
            ''' allocated when nobody is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanged(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the proposed change is applied. An exception thrown by a typed handler
            ''' comes out of the call that edited the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanging(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is in the Deleted state, so a handler can read its values only
            ''' through DataRowVersion.Original. Reading current values throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleted(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its current values, which makes this the last point
            ''' where a handler can read them without asking for a row version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleting(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row from the table altogether instead of marking it
            ''' Deleted. No deletion stays recorded among the table's changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Used by XML serialization to describe this table. It returns a complex type whose
            ''' content is any number of elements from the XML Schema namespace followed by one
            ''' diffgram element, both processed laxly. Two fixed attributes give the dataset
            ''' namespace and the table type name. As a side effect the full DsProGenBo schema is
            ''' placed in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 together with a MaxOccurs of Decimal.MaxValue makes this
                ' wildcard optional and unbounded. Zero or many inline schema elements are
                ' accepted.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value comes from the dataset's Namespace, so it follows any change
                ' made to the dataset rather than being repeated here.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FENNODEX_AIMS_CAVCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already holds schemas for the dataset's target
                ' namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once. Each candidate in xs is then
                        ' serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so that bytes written for an earlier, longer candidate
                            ' do not remain behind the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are rejected without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written, so they sit at their ends. They
                                ' are rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs. For two 4-byte streams
                                ' that differ in their second byte, the loop exits with
                                ' s1.Position at 2, so the check below fails and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position of s1 reached its length, so this candidate is
                                ' taken as the same schema. The wrapper type is returned without
                                ' adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace, or none of them compared equal.
                ' A same-namespace schema that differs still leads to this Add.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of spRollPendingListRow)
            
            ''' <summary>
            ''' The table name is set before InitClass. BeginInit and EndInit bracket the setup,
            ''' although InitClass adds no columns here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that copies settings from an untyped table. table.DataSet must
            ''' not be Nothing, because each check reads the owning dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Otherwise this table goes on taking them from whichever
                ' dataset holds it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name. Two
                ' cultures with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. InitVars runs after the base has restored the table
            ''' from info, so any column fields point at the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids. The value is just
            ''' Rows.Count.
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
            ''' Typed indexer. An index outside 0 to Count minus 1 fails inside Rows, and the cast
            ''' succeeds because NewRowFromBuilder makes every row a spRollPendingListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollPendingListRow
                Get
                    Return CType(Me.Rows(index),spRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised only from OnRowChanging below, after the base handling has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanging As spRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanged As spRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleting As spRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleted As spRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' The row has to be detached and created by this table, for example through
            ''' NewspRollPendingListRow. Adding a row that belongs to another table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollPendingListRow(ByVal row As spRollPendingListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The table defines no columns, so the value array is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollPendingListRow() As spRollPendingListRow
                Dim rowspRollPendingListRow As spRollPendingListRow = CType(Me.NewRow,spRollPendingListRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' Assigning a zero-length ItemArray sets no column values. The row is added with
                ' nothing but its defaults.
                rowspRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRollPendingListRow)
                Return rowspRollPendingListRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance, which is why the cast to the
            ''' typed table succeeds. InitVars then runs on the copy so its fields match the copy's
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spRollPendingListDataTable = CType(MyBase.Clone,spRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone, among others, so that copies stay spRollPendingListDataTable
            ''' instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spRollPendingListDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table keeps no column fields to rebind. Clone and the
            ''' deserialization constructor still call it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty. No columns, keys or constraints are defined for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet in Rows. Call AddspRollPendingListRow to add
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollPendingListRow() As spRollPendingListRow
                Return CType(Me.NewRow,spRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' Keeps every row spRollPendingListRow, which is what the casts in Item and the OnRow
            ''' overrides depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spRollPendingListRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same class that NewRowFromBuilder constructs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first. The typed event args are built only when something is
            ''' subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanged(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. An exception from a subscriber comes out of the
            ''' call that changed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanging(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already Deleted here, so subscribers can read its values only through the
            ''' Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleted(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row still has its current values while this event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleting(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Detaches the row instead of marking it Deleted, so no deletion stays recorded in the
            ''' table's changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollPendingListRow(ByVal row As spRollPendingListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same logic as FENNODEX_AIMS_CAVCDataTable.GetTypedTableSchema, apart from the
            ''' tableTypeName value. Any change to the comparison or the wrapper shape has to be
            ''' made in both places.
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
                ' This is the only value in the wrapper that tells this table apart from the
                ' FENNODEX_AIMS_CAVC one.
                attribute2.FixedValue = "spRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn for one column of the table. Properties
            ''' such as qMasterIDColumn return a field as it stands, with no lookup by name, so the
            ''' fields have to be re-pointed whenever the columns are rebuilt.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnFixedRate As Global.System.Data.DataColumn
            
            Private columnSecFixedRate As Global.System.Data.DataColumn
            
            Private columnFloatRate As Global.System.Data.DataColumn
            
            Private columnFloatIndex As Global.System.Data.DataColumn
            
            Private columnSecFloatIndex As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnDayCountBasis As Global.System.Data.DataColumn
            
            Private columnSecondPrincipal As Global.System.Data.DataColumn
            
            Private columnSecondCurrency As Global.System.Data.DataColumn
            
            Private columnValCode As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            Private columnCallPut As Global.System.Data.DataColumn
            
            Private columnDerType As Global.System.Data.DataColumn
            
            Private columnUnderlyingAsset As Global.System.Data.DataColumn
            
            Private columnCapValue As Global.System.Data.DataColumn
            
            Private columnFloorValue As Global.System.Data.DataColumn
            
            Private columnDigitalBarrierInOut As Global.System.Data.DataColumn
            
            Private columnSwapExRate As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnMstRefPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Last of the column fields. A column added to this table needs a matching field and
            ''' property kept in step.
            ''' </summary>
            Private columnAutoIncomeWithdrawal As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName must match the dataset and XML element name "LorvoVexMasterExt". BeginInit
            ''' and EndInit bracket InitClass so its column setup is completed in one pass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexMasterExt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table in the same way as the spRollPendingList
            ''' constructor. CaseSensitive, Locale and Namespace are copied only when they differ
            ''' from the owning dataset, which must not be Nothing.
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
                ' Prefix and MinimumCapacity are copied every time.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' InitVars has to run after the base constructor has restored the columns from info.
            ''' Otherwise the column fields would not refer to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored field directly. It is Nothing if the field was never assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised only from the typed OnRow overrides. Each one wraps the base
            ''' DataRowChangeEventArgs with the row cast to LorvoVexMasterExtRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanging As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change has been applied, in contrast to LorvoVexMasterExtRowChanging,
            ''' which is raised before it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanged As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised while the row still holds its current values, before it enters the Deleted
            ''' state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleting As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' By the time this is raised the row is Deleted, so its values can be read only
            ''' through DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleted As LorvoVexMasterExtRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
