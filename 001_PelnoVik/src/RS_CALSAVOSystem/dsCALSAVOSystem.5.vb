' Defines two strongly typed DataTable classes nested in dsCALSAVOSystem:
' spGetTranInvTypeDataTable, with one read-only string column qInvType, and
' LorvoVexRollPendingListDataTable, with seven columns that can be searched by qRollIndex,
' qFundCode and qStockCode. Rows come from NewRow, which the base table routes through
' NewRowFromBuilder so every row is the typed row class, and the Add helpers fill ItemArray in
' column order before appending. Column fields are set either by InitClass, which builds new
' columns, or by InitVars, which re-binds to columns already present after Clone or
' deserialization. The typed accessors read those fields, so one of the two must run first. Base
' row notifications are re-raised as typed events, and GetTypedTableSchema describes the table for
' XML serialization while registering the data set schema at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml


Namespace RS_CALSAVOSystem
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetTranInvTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetTranInvTypeRow)
            
            ''' <summary>
            ''' Raised by OnRowChanged after a row's change is committed, carrying the typed row and
            ''' the DataRowAction from the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowChanged As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row is still readable, before the delete takes
            ''' effect.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleting As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row is in the Deleted state, so its current values
            ''' can no longer be read through the normal accessors.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleted As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that already exists; Rows.Add throws if the row belongs to a different
            ''' table, so build it with NewspGetTranInvTypeRow on this same table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call and returns it so the caller can keep a
            ''' reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetTranInvTypeRow(ByVal qInvType As String) As spGetTranInvTypeRow
                ' NewRow calls NewRowFromBuilder below, which is why the cast to the typed row
                ' class succeeds.
                Dim rowspGetTranInvTypeRow As spGetTranInvTypeRow = CType(Me.NewRow,spGetTranInvTypeRow)
                ' The array order must match the column order; here there is a single column, so
                ' the array has one element.
                Dim columnValuesArray() As Object = New Object() {qInvType}
                ' Setting ItemArray assigns every column at once. A value longer than the column's
                ' MaxLength of 10 is rejected: for example, "ABCDEFGHIJ" fits, while an
                ' 11-character string throws.
                rowspGetTranInvTypeRow.ItemArray = columnValuesArray
                ' Once added, the row is in the Added state and the change events above fire.
                Me.Rows.Add(rowspGetTranInvTypeRow)
                Return rowspGetTranInvTypeRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance produced by CreateInstance, so the
            ''' copy can be cast back to this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spGetTranInvTypeDataTable = CType(MyBase.Clone,spGetTranInvTypeDataTable)
                ' Re-points the copy's column field at the column with the same name in the copy's
                ' own Columns collection, so that accessors on the clone do not refer to the
                ' original table's column.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a new empty table, for example in Clone,
            ''' so that the new table is this typed class and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGetTranInvTypeDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column field to an existing column by name; the string indexer returns
            ''' Nothing when no such column exists, which leaves the field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
            ''' <summary>
            ''' Builds the column from scratch for a newly constructed table; InitVars is the
            ''' counterpart used when the columns already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the value serialize as a child element in the table's
                ' XML.
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' With ReadOnly set, changing the value of a row already in the table raises a
                ' ReadOnlyException.
                Me.columnqInvType.ReadOnly = true
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not part of the table until
            ''' it is passed to AddspGetTranInvTypeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetTranInvTypeRow() As spGetTranInvTypeRow
                Return CType(Me.NewRow,spGetTranInvTypeRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, whether through NewRow or while
            ''' loading data, so each row is a spGetTranInvTypeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGetTranInvTypeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, for example when it creates
            ''' typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetTranInvTypeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first; the typed event is raised afterwards with the same row
            ''' and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The test against the event's backing delegate skips building the event-args
                ' object when no handler is attached.
                If (Not (Me.spGetTranInvTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanged(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a proposed change is accepted, so handlers see the row while the
            ''' change is still pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetTranInvTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanging(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwarded after deletion; e.Row is the deleted row, cast to the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetTranInvTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleted(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwarded before deletion, so a handler can still read the row's values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetTranInvTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleting(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table completely, unlike Delete, which only
            ''' marks it Deleted and keeps it for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Throws if the row is not in this table's Rows collection.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. The type is a sequence of zero or more
            ''' elements from the XML Schema namespace, followed by at least one diffgram element,
            ''' plus fixed attributes naming the data set namespace and the table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of inline schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a matching schema is available
                ' and otherwise accepts them.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required, and it carries the table's rows.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute lets a reader match the XML to this data set's
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixes the table type name so that a reader can map the XML back to
                ' spGetTranInvTypeDataTable.
                attribute2.FixedValue = "spGetTranInvTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema the method either finds already present in xs or adds to it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the same target
                ' namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this data set's schema as written XML, and s2 holds each candidate
                    ' in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once and then compared against every
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from the
                            ' previous candidate cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the end of
                                ' s1 or when two bytes read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has consumed all of s1, the schema counts as
                                ' already present in xs and the method returns without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try
                        ' block, including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs has no schema for the namespace or none of its
                ' schemas matched; the data set schema is then registered.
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
            ''' Builds an empty table with its columns. BeginInit and EndInit bracket InitClass so
            ''' that the schema setup is completed as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. table.DataSet is read directly, so the source table must belong to a data set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning data set's values. When the two match, the new table keeps following
                ' whichever data set it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names; for example, equal culture
                ' names leave Locale unset.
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
            ''' Used during binary deserialization. The base constructor restores the columns from
            ''' info, and InitVars then binds the column fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field set by InitClass or InitVars, and the field
            ''' is Nothing until one of those has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRollIndex
                End Get
            End Property
            
            ''' <summary>
            ''' qRollIndex, qFundCode and qStockCode are the three values
            ''' FindByqRollIndexqFundCodeqStockCode passes to Rows.Find.
            ''' </summary>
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
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids. The value equals Rows.Count, so it
            ''' includes rows marked Deleted that have not yet been accepted.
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
            ''' Default property, so table(i) returns the typed row at position i. An index outside
            ''' 0 to Count - 1 throws from the Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListRow
                Get
                    Return CType(Me.Rows(index),LorvoVexRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, carrying a
            ''' LorvoVexRollPendingListRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanging As LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanged As LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while the row's values are still readable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleting As LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised once the row is marked Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleted As LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Appends an existing row; the row must come from this table's NewRow and must not
            ''' already be in another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters are placed in the array in the table's column order, from qRollIndex
            ''' through KeyInBy; the two Date values fill RollStartDate and KeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexRollPendingListRow
                Dim rowLorvoVexRollPendingListRow As LorvoVexRollPendingListRow = CType(Me.NewRow,LorvoVexRollPendingListRow)
                ' Reordering this array would place values in the wrong columns or fail type
                ' conversion on assignment.
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy}
                rowLorvoVexRollPendingListRow.ItemArray = columnValuesArray
                ' After Rows.Add the row's state is Added and the typed change events fire.
                Me.Rows.Add(rowLorvoVexRollPendingListRow)
                Return rowLorvoVexRollPendingListRow
            End Function
            
            ''' <summary>
            ''' Rows.Find matches the three values, in order, against the table's primary key
            ''' columns. It returns Nothing when no row matches, for example
            ''' FindByqRollIndexqFundCodeqStockCode(3, "A", "B") on an empty table, and throws
            ''' MissingPrimaryKeyException when the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListRow
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' Same pattern as spGetTranInvTypeDataTable.Clone: the base copies the schema, then
            ''' InitVars re-binds all seven column fields by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexRollPendingListDataTable = CType(MyBase.Clone,LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class a LorvoVexRollPendingListDataTable whenever it needs a new
            ''' empty table, which keeps the cast in Clone valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexRollPendingListDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
