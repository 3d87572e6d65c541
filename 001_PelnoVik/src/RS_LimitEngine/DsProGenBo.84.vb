' Defines two strongly typed tables nested in the DsProGenBo DataSet: spRollByProductDataTable and
' spUpdateMstByEventIDDataTable. Each table wraps the base DataTable so that rows come back as
' their typed row classes. NewRow goes through NewRowFromBuilder to build the typed row, and the
' indexer and add methods cast to or accept that type. The base row-change notifications are
' re-raised as typed events, always after the base handlers have run. GetTypedTableSchema lets XML
' serialization describe a table as any XSD content followed by a diffgram, and it puts the owning
' DataSet's schema into the caller's schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spRollByProductDataTable
            Inherits Global.System.Data.TypedTableBase(Of spRollByProductRow)
            
            ''' <summary>
            ''' Builds a typed table from an existing untyped table, such as one already inside a
            ''' DataSet. The source table must belong to a DataSet, because its DataSet property is
            ''' dereferenced for each comparison below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source differs from its DataSet.
                ' Otherwise this table keeps the default, which follows whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, an en-US table inside an
                ' en-US DataSet copies nothing, while a de-DE table inside that DataSet keeps
                ' de-DE.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when it overrides the
                ' DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the schema and rows from the stream,
            ''' and InitVars then runs to rebind any column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The same value as Rows.Count, exposed so callers can read the count without
                    ' going through Rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollByProductRow
                Get
                    ' Casting is safe because NewRowFromBuilder creates every row in this table as
                    ' spRollByProductRow. An index outside 0 to Count minus 1 throws from the
                    ' underlying row collection.
                    Return CType(Me.Rows(index),spRollByProductRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events. They carry the row already cast, and they are raised from the
            ''' On... overrides further down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanging As spRollByProductRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowChanged As spRollByProductRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleting As spRollByProductRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollByProductRowDeleted As spRollByProductRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollByProductRow(ByVal row As spRollByProductRow)
                ' The row must have been created by this table, for example through
                ' NewspRollByProductRow. Adding it fires the Changing and Changed events with the
                ' Add action.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollByProductRow() As spRollByProductRow
                ' Creates a typed row through NewRow, which routes through NewRowFromBuilder.
                Dim rowspRollByProductRow As spRollByProductRow = CType(Me.NewRow,spRollByProductRow)
                ' An empty value array is used because InitClass defines no columns, so there are
                ' no values to supply.
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' Assigning ItemArray sets the columns in order. Any column beyond the array's
                ' length keeps its default value.
                rowspRollByProductRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so the caller gets a row that is
                ' already in the table and whose Add events have fired.
                Me.Rows.Add(rowspRollByProductRow)
                Return rowspRollByProductRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Base Clone creates the copy through CreateInstance and then copies the schema
                ' into it, so the cast to this type holds.
                Dim cln As spRollByProductDataTable = CType(MyBase.Clone,spRollByProductDataTable)
                ' The clone's column fields must be rebound to its own columns, not left pointing
                ' at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a fresh instance, for example from
                ' Clone, so copies keep this typed class.
                Return New spRollByProductDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds cached column references after the schema is rebuilt (by deserialization or
            ''' Clone). It has nothing to bind here because the table defines no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Declares the table's schema when it is constructed. It adds nothing, so the table
            ''' has no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollByProductRow() As spRollByProductRow
                ' Returns a detached typed row. It joins the table only after it is passed to
                ' AddspRollByProductRow.
                Return CType(Me.NewRow,spRollByProductRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable.NewRow calls this factory, so every row this table creates is a
                ' spRollByProductRow.
                Return New spRollByProductRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(spRollByProductRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when something is subscribed, which avoids
                ' building the event args for nobody. The check reads the event's backing field.
                If (Not (Me.spRollByProductRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowChanged(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed, so an exception thrown
                ' from a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spRollByProductRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowChanging(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted notification. By this point the row is already marked deleted, so
                ' handlers can only read its original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollByProductRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowDeleted(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting notification, raised while the row can still be read normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollByProductRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollByProductRowDeleting(Me, New spRollByProductRowChangeEvent(CType(e.Row,spRollByProductRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollByProductRow(ByVal row As spRollByProductRow)
                ' Takes the row out of the collection entirely. It does not mark the row as
                ' Deleted, so no deletion is left pending for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when this table is serialized as XML, and
                ' registers the DataSet schema that the type depends on.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first particle accepts zero to unbounded elements from the XSD namespace,
                ' which is where an inline schema goes.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue is how an unbounded maximum is expressed.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires exactly one diffgram element, since MaxOccurs keeps
                ' its default of 1. Lax processing validates it only where a matching schema is
                ' known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes record the DataSet namespace and the table type name, so
                ' readers can identify the table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spRollByProductDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full schema of a new, empty DsProGenBo. It is added to the set unless an
                ' identical copy is already there.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already holds some schema under
                ' the same target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once, and each existing schema is then
                        ' written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each existing schema, so it is truncated before
                            ' every write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, which skips the byte scan
                            ' for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while the bytes agree. AndAlso stops
                                ' reading once s1 is exhausted. For example, with two 10-byte
                                ' schemas that differ at the fourth byte, the loop stops with
                                ' Position at 4, which is not 10, so the search moves on.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already registered, so the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns early, finishes the
                        ' search or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the DataSet schema is added, making the
                ' returned type resolvable within xs.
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
            
            ''' <summary>
            ''' Creates an empty standalone table named spUpdateMstByEventID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpdateMstByEventID"
                ' BeginInit and EndInit bracket InitClass, so schema setup is applied as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rule as the other table: name, prefix and capacity are always copied. Case
            ''' sensitivity, locale and namespace are copied only when they differ from the source's
            ''' DataSet, which must not be null.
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the table from serialized data, then calls InitVars to rebind column fields
            ''' to the restored schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateMstByEventIDRow
                Get
                    ' Casting to spUpdateMstByEventIDRow relies on the rows having been created as
                    ' that type. An out-of-range index throws from Rows.
                    Return CType(Me.Rows(index),spUpdateMstByEventIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row-change events, with handlers of type
            ''' spUpdateMstByEventIDRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowChanging As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowChanged As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowDeleting As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateMstByEventIDRowDeleted As spUpdateMstByEventIDRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
                ' The row must be a new, detached spUpdateMstByEventIDRow. Adding it fires the
                ' Changing and Changed events.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
                ' Creates a row through NewRow and casts it to spUpdateMstByEventIDRow.
                Dim rowspUpdateMstByEventIDRow As spUpdateMstByEventIDRow = CType(Me.NewRow,spUpdateMstByEventIDRow)
                ' A zero-length value array leaves every column at its default. InitClass defines
                ' none, so the row holds no values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspUpdateMstByEventIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUpdateMstByEventIDRow)
                Return rowspUpdateMstByEventIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Base Clone uses CreateInstance, which keeps the copy typed. InitVars then points
                ' the clone's fields at its own columns.
                Dim cln As spUpdateMstByEventIDDataTable = CType(MyBase.Clone,spUpdateMstByEventIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create new instances of this typed table, for example when
                ' cloning.
                Return New spUpdateMstByEventIDDataTable()
            End Function
            
            ''' <summary>
            ''' Called after deserialization and cloning to rebind column references. There are none
            ''' to bind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs between BeginInit and EndInit in the public constructor. It defines no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
        End Class
        
    End Class
    
End Namespace
