' Defines two typed tables nested in the typed DataSet DsProGenBo. The first table shown here maps
' new rows to its typed row class, re-raises row events with typed arguments, and serves an XML
' schema through GetTypedTableSchema. The second table,
' pLorvoVexPositionMstHstSelectActiveFundList, has two columns: a required string qFundCode of at
' most 15 characters and a Short UTFlag. Its column fields are created in InitClass when the table
' is built fresh, and rebound by name in InitVars after cloning or deserialization. That split
' decides which path must run before the column accessors can return anything.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' DataTable.NewRow calls this factory, so every row made by this table is the typed
            ''' row class. The typed CType casts elsewhere depend on that and would fail without
            ''' this override.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table reads this to learn the row type, for example when it builds typed
            ''' row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
            ''' <summary>
            ''' The base class first raises the untyped RowChanged event, then the typed event with
            ''' the row cast to the typed class. The Nothing test skips creating the event-args
            ''' object when no typed handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so a typed handler that throws here stops the
            ''' change, as an untyped RowChanging handler would.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row state is already Deleted, so handlers should not
            ''' read current column values from e.Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row still holds its values; it follows the same
            ''' order as the other relays, base event first and typed event second.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no pending deletion is left for a later AcceptChanges or adapter update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProviderAttribute for XML serialization of the
            ''' table. It describes the table as a sequence of any XSD-namespace content plus one
            ''' diffgram element, with fixed attributes giving the DataSet namespace and the table
            ''' type name. It also makes sure xs holds the DataSet's own schema without adding an
            ''' identical copy twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema content optional
                ' and unbounded. Lax processing validates it only where a matching schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required exactly once; MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the DataSet's target namespace, each one is
                ' written out and compared byte for byte with this DataSet's schema. If one
                ' matches, the method returns without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet's schema once; s2 is refilled for each candidate
                        ' schema in the namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so bytes from the previous, possibly longer, candidate
                            ' cannot remain after the new write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal lengths can match, so this cheap test skips the byte loop
                            ' for candidates of any other size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until a byte differs or s1 runs out.
                                ' With two identical 500-byte writes, the loop ends at Position
                                ' 500, which equals Length. A difference at byte 40 stops it near
                                ' Position 40, short of Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the complex type can be returned at once.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or when no candidate matched
                ' byte for byte. The DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Cached reference to the qFundCode column. InitClass assigns it for a new table, and
            ''' InitVars rebinds it by name after Clone or deserialization.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the UTFlag column, typed Short, with no null or length rule set
            ''' in InitClass.
            ''' </summary>
            Private columnUTFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass runs. BeginInit and EndInit bracket column creation
            ''' as one initialization batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectActiveFundList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table but adds no columns and
            ''' does not call InitVars, so both column fields stay Nothing here. CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the source's DataSet;
            ''' otherwise the new table keeps inheriting them. The source table must belong to a
            ''' DataSet, because table.DataSet is dereferenced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects with the
                ' same name count as equal.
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
            ''' The base constructor restores columns and rows from the serialized data, and
            ''' InitVars then points the column fields at those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if the table was built through a path that never ran
                    ' InitClass or InitVars.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    ' Indexes Rows by position and casts the result. An index outside 0 to Count-1
                    ' throws from the underlying collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectActiveFundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only by the OnRow overrides further down,
            ''' each after its base-class counterpart.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanging As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanged As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleting As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleted As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' The row must come from this table's NewRow. Adding a row that already belongs to
                ' a table throws.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills the row through ItemArray, so the value order must match the column order
            ''' fixed in InitClass. For example, ("ABC", 1) sets qFundCode to "ABC" and UTFlag to 1.
            ''' A code longer than 15 characters breaks the MaxLength rule and is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal qFundCode As String, ByVal UTFlag As Short) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Dim rowpLorvoVexPositionMstHstSelectActiveFundListRow As pLorvoVexPositionMstHstSelectActiveFundListRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, UTFlag}
                rowpLorvoVexPositionMstHstSelectActiveFundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectActiveFundListRow)
                Return rowpLorvoVexPositionMstHstSelectActiveFundListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows.
                Dim cln As pLorvoVexPositionMstHstSelectActiveFundListDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
                ' Rebinds the clone's column fields to the clone's own columns, so its accessors
                ' do not point at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same typed
                ' class, so copies keep the typed accessors.
                Return New pLorvoVexPositionMstHstSelectActiveFundListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name. If a column named qFundCode or UTFlag is absent, the
                ' field becomes Nothing instead of raising an error.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added qFundCode first, then UTFlag. That order is what the values
                ' overload of Add relies on for ItemArray.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' Rows with no qFundCode are refused. MaxLength 15 rejects longer strings when
                ' they are assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectActiveFundListRow() As pLorvoVexPositionMstHstSelectActiveFundListRow
                ' The new row is detached until it is passed to Add. Column rules such as the
                ' non-null qFundCode are enforced when it is added.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Keeps NewRow returning the typed row class, which the casts in Item, Add and
                ' NewpLorvoVexPositionMstHstSelectActiveFundListRow need.
                Return New pLorvoVexPositionMstHstSelectActiveFundListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which typed row class this table stores.
                Return GetType(pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After the untyped event, the row is cast and the typed Changed event is raised,
                ' with the same action value the base event carried.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanged(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers see the row before the change is committed; an exception thrown here
                ' cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanging(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this runs the row is already marked Deleted, so its current values can no
                ' longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleted(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row's values are still readable here, because deletion has not yet happened.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleting(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' Removes the row outright, not as a pending Deleted row, so later change tracking
                ' never sees it.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
