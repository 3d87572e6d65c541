' Defines parts of two typed DataTable classes nested inside the dsCALSAVOSystem DataSet. The
' first holds one read-only string column, qInvType; the second holds seven columns and looks rows
' up by the values of qRollIndex, qFundCode and qStockCode. Each table keeps private DataColumn
' fields, which InitClass fills when it creates the columns. InitVars rebinds those fields by name
' after cloning or deserialization, so the typed properties always point at the live columns. Row
' notifications from the base DataTable are passed on as typed events that carry the strongly
' typed row. GetTypedTableSchema supplies the XML schema used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetTranInvTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetTranInvTypeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after a row of this table has been added or changed, and
            ''' only when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowChanged As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, while its current values
            ''' can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleting As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; reading its current column
            ''' values at that point throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleted As spGetTranInvTypeRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Rows.Add throws ArgumentException if the row already belongs to a table or was
                ' created by another table. A successful add passes through OnRowChanging and
                ' OnRowChanged below.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetTranInvTypeRow(ByVal qInvType As String) As spGetTranInvTypeRow
                ' NewRow goes through NewRowFromBuilder, so the cast to spGetTranInvTypeRow cannot
                ' fail.
                Dim rowspGetTranInvTypeRow As spGetTranInvTypeRow = CType(Me.NewRow,spGetTranInvTypeRow)
                ' Array positions must follow column order; with a single column, qInvType sits at
                ' index 0.
                Dim columnValuesArray() As Object = New Object() {qInvType}
                ' Values are set on the detached row before it joins the table; a string longer
                ' than the column's MaxLength of 10 throws here.
                rowspGetTranInvTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetTranInvTypeRow)
                Return rowspGetTranInvTypeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance from CreateInstance, but that
                ' instance's column fields are still empty until InitVars rebinds them.
                Dim cln As spGetTranInvTypeDataTable = CType(MyBase.Clone,spGetTranInvTypeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table, so clones come back
                ' as this typed class rather than a plain DataTable.
                Return New spGetTranInvTypeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, so the string must match the name used in InitClass or
                ' the field ends up Nothing.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Mapped as an XML element, so the value is written as a child element rather than
                ' an attribute when the table is serialized.
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' Once a row is in the table, any attempt to change qInvType throws
                ' ReadOnlyException; values can only be supplied before the row is added.
                Me.columnqInvType.ReadOnly = true
                ' Strings longer than 10 characters are rejected with ArgumentException when
                ' assigned.
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetTranInvTypeRow() As spGetTranInvTypeRow
                ' The returned row is detached; it joins the table only when passed to
                ' AddspGetTranInvTypeRow.
                Return CType(Me.NewRow,spGetTranInvTypeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this, which is why every row in this table is a
                ' spGetTranInvTypeRow.
                Return New spGetTranInvTypeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base typed table uses this type when it builds row arrays, so it must match
                ' the class made in NewRowFromBuilder.
                Return GetType(spGetTranInvTypeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The backing delegate is Nothing when no handler is attached, and then no typed
                ' event arguments are allocated.
                If (Not (Me.spGetTranInvTypeRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers whether the row was added, changed, committed or
                    ' rolled back.
                    RaiseEvent spGetTranInvTypeRowChanged(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here aborts the change, because the exception propagates
                ' out of the pending add or edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetTranInvTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanging(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state, so handlers should use only
                ' its reference or its original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetTranInvTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleted(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here stops the delete before the row's state changes.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetTranInvTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleting(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Rows.Remove takes the row out of the table entirely rather than marking it
                ' Deleted, so no pending delete is left for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type allows any number of XML Schema elements followed by
                ' one diffgram element, and it carries two fixed attributes naming the DataSet
                ' namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its Namespace and its full serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 and an unbounded MaxOccurs let an inline schema be absent or
                ' repeated; Lax processing validates it only where a matching declaration exists.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties serialized content to this DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' A fixed attribute naming this table class lets the reader match the content to
                ' spGetTranInvTypeDataTable.
                attribute2.FixedValue = "spGetTranInvTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is compared against any schema already in xs for the same target
                ' namespace, so the set does not get a byte-identical copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set has nothing for this target namespace, there is nothing to compare,
                ' and the code goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each candidate is
                        ' rewritten into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 drops the previous candidate's bytes, so its length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the loop stops at the
                                ' end of s1 or just after the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches Length only if every byte matched. Two 500-byte
                                ' schemas whose 120th bytes differ stop at Position 120, so the
                                ' search moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding another copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or no byte-identical one, so
                ' the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass in the public constructor, by InitVars after
            ''' deserialization or Clone, and is read by the matching Column property.
            ''' </summary>
            Private columnqRollIndex As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RollStartDate and KeyInDate take Date values, matching the Date parameters of
            ''' AddLorvoVexRollPendingListRow.
            ''' </summary>
            Private columnRollStartDate As Global.System.Data.DataColumn
            
            Private columnLastTriggerFrom As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before the columns are built, so the name is in place when
                ' InitClass runs.
                Me.TableName = "LorvoVexRollPendingList"
                ' BeginInit and EndInit bracket InitClass, so the table treats the column setup as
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
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values; otherwise the new table follows whatever DataSet it
                ' later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because a DataSet has no
                ' value for them to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds columns and rows from the serialized data, and
                ' InitVars then reattaches the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As Global.System.Data.DataColumn
                Get
                    ' The column properties expose the same DataColumn objects the table uses, so
                    ' code can index rows by column without repeating name strings.
                    Return Me.columnqRollIndex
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTriggerFromColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastTriggerFrom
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
                    ' Rows.Count includes rows marked Deleted but not yet accepted, so Count can
                    ' exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListRow
                Get
                    ' Indexing follows Rows, so deleted rows are included; an index outside 0 to
                    ' Count minus one throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),LorvoVexRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events with the same meanings as those of spGetTranInvTypeDataTable, carrying
            ''' LorvoVexRollPendingListRow instances.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanging As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanged As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleting As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleted As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                ' Adding a row that already belongs to a table, or one made by another table,
                ' throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexRollPendingListRow
                ' NewRow goes through this table's row builder, so the cast to
                ' LorvoVexRollPendingListRow holds.
                Dim rowLorvoVexRollPendingListRow As LorvoVexRollPendingListRow = CType(Me.NewRow,LorvoVexRollPendingListRow)
                ' Values must follow column order: index, fund code, stock code, roll start date,
                ' last trigger source, key-in date and key-in user.
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy}
                ' Each value is checked against its column's type and constraints during this
                ' assignment, before the row joins the table.
                rowLorvoVexRollPendingListRow.ItemArray = columnValuesArray
                ' If another row already has the same primary key, this Add throws
                ' ConstraintException and the row stays detached.
                Me.Rows.Add(rowLorvoVexRollPendingListRow)
                Return rowLorvoVexRollPendingListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListRow
                ' Rows.Find matches values in primary-key column order and throws
                ' MissingPrimaryKeyException if the table has no primary key. A call with (3, "A",
                ' "B") must therefore line up with a key of qRollIndex, qFundCode, qStockCode.
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the other table, the base Clone copies the schema only, and InitVars
                ' must run before the typed column properties are usable on the copy.
                Dim cln As LorvoVexRollPendingListDataTable = CType(MyBase.Clone,LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy routines call this, so they produce this typed class
                ' instead of a plain DataTable.
                Return New LorvoVexRollPendingListDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
