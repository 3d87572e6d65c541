' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, neither of which
' declares any columns, so new rows get empty value arrays. A table is built in one of three ways:
' fresh (name set, then InitClass between BeginInit and EndInit), copied from an untyped
' DataTable, or rebuilt from serialization data followed by InitVars, whose body is empty in both
' tables. Adding, removing and indexing rows go straight to the base Rows collection and cast to
' the typed row class. Base row notifications are forwarded as typed events only when a handler is
' attached. For XML serialization, GetTypedTableSchema describes a table as a wildcard sequence
' and adds the DataSet schema to the caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spRollByProductDataTable
            Inherits Global.System.Data.TypedTableBase(Of spRollByProductRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an untyped table. The source must belong to a DataSet,
                ' because table.DataSet is read below with no Nothing check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's value, so matching values stay inherited rather than pinned on
                ' this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so two distinct CultureInfo objects that are both
                ' "en-US" count as equal and Locale is not set.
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
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then runs for this instance.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Comes from Rows.Count, which also counts rows marked Deleted until
                    ' AcceptChanges removes them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollByProductRow
                Get
                    ' An index outside 0 to Count-1 makes Rows throw. The cast holds because
                    ' NewRowFromBuilder makes every row of this table a spRollByProductRow.
                    Return CType(Me.Rows(index),spRollByProductRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollByProductRow(ByVal row As spRollByProductRow)
                ' Rows.Add throws if the row already belongs to this or another table, and it
                ' raises the changing and changed events with Action Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollByProductRow() As spRollByProductRow
                Dim rowspRollByProductRow As spRollByProductRow = CType(Me.NewRow,spRollByProductRow)
                ' The value array is empty because the table has no columns to fill, so the row
                ' keeps its defaults.
                Dim columnValuesArray() As Object = New Object() {}
                rowspRollByProductRow.ItemArray = columnValuesArray
                ' The row joins the table only here. Until then, NewRow's result is detached.
                Me.Rows.Add(rowspRollByProductRow)
                Return rowspRollByProductRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance, so
                ' the result can be cast to this type. InitVars then runs on the clone, not on
                ' this table.
                Dim cln As spRollByProductDataTable = CType(MyBase.Clone,spRollByProductDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed class instead of a plain
                ' DataTable, which the cast in Clone relies on.
                Return New spRollByProductDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollByProductRow() As spRollByProductRow
                ' Returns a detached row. It takes part in events, Count and indexing only after
                ' it is passed to AddspRollByProductRow.
                Return CType(Me.NewRow,spRollByProductRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every row it creates, including rows loaded or
                ' merged in. This is the one place that fixes the row type the casts elsewhere
                ' depend on.
                Return New spRollByProductRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it allocates typed row arrays.
                Return GetType(spRollByProductRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event see the
                ' change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' Testing the event's backing field skips building the typed event args when
                ' nothing is subscribed.
                If (Not (Me.spRollByProductRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowChanged(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler here propagates out of the add or edit that
                ' triggered it, so the change does not complete.
                MyBase.OnRowChanging(e)
                If (Not (Me.spRollByProductRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowChanging(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is in the Deleted state, and reading its current values
                ' from a handler throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollByProductRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowDeleted(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollByProductRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowDeleting(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollByProductRow(ByVal row As spRollByProductRow)
                ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
                ' delete is left for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XmlSchemaProvider asks for. It holds a sequence of
                ' any elements from the XML Schema namespace, then any elements from the DataSet
                ' diffgram namespace, plus two fixed attributes naming the DataSet namespace and
                ' this table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required, and it is processed laxly, like the
                ' schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is read from a new DsProGenBo, so it is the DataSet's own
                ' namespace rather than anything set on a particular instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spRollByProductDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the DataSet's schema. Below, it is added to xs unless an identical schema
                ' is already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Without this check, calling the method once per table would add the same schema
                ' repeatedly. Schemas are compared by their serialized bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' then compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that leftover bytes from a
                            ' longer earlier schema cannot pad the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a candidate without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. With two 5-byte streams
                                ' that differ at index 2, both reads at index 2 still happen, so
                                ' the loop stops with Position 3, not 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching Length means every byte matched, so the set
                                ' already holds this schema and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams, including on the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte. A
                ' schema that differs under the same namespace is added alongside the existing
                ' ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUpdateMstByEventIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUpdateMstByEventIDRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is fixed here and must match the result-set name used by whatever
                ' fills this table.
                Me.TableName = "spUpdateMstByEventID"
                ' InitClass runs between BeginInit and EndInit, so any schema it sets up is
                ' applied as one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Follows the same copy rules as the other table's copy constructor, and it also
                ' needs the source table to belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name string, so equal names leave Locale inherited from
                ' the DataSet.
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
                ' Rebuilds columns and rows from the serialized data before InitVars runs.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows marked Deleted are still counted until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateMstByEventIDRow
                Get
                    ' The cast assumes every row in Rows is a spUpdateMstByEventIDRow, and an
                    ' out-of-range index throws from Rows.
                    Return CType(Me.Rows(index),spUpdateMstByEventIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' In VB each event declaration also creates a hidden backing field with an Event
            ''' suffix, which the row-change overrides of the first table test against Nothing
            ''' before raising.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowChanging As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowChanged As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowDeleting As spUpdateMstByEventIDRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers receive the row after deletion, when its current values can no longer be
            ''' read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowDeleted As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
                ' Throws if the row is already attached to a table. Adding raises the changing and
                ' changed notifications with Action Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
                ' The typed row comes from the base NewRow, which builds it through this table's
                ' row factory.
                Dim rowspUpdateMstByEventIDRow As spUpdateMstByEventIDRow = CType(Me.NewRow,spUpdateMstByEventIDRow)
                Dim columnValuesArray() As Object = New Object() {}
                ' With no columns, the empty array sets no values and the row keeps its defaults.
                rowspUpdateMstByEventIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUpdateMstByEventIDRow)
                Return rowspUpdateMstByEventIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast succeeds only because CreateInstance returns this class. InitVars then
                ' runs on the copy.
                Dim cln As spUpdateMstByEventIDDataTable = CType(MyBase.Clone,spUpdateMstByEventIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this to get a new, empty table of this class.
                Return New spUpdateMstByEventIDDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization. Its body is empty, so those paths add
            ''' nothing beyond what the base class restores.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called only from the parameterless constructor, between BeginInit and EndInit. Its
            ''' body is empty, so no columns are added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
        End Class
        
    End Class
    
End Namespace
