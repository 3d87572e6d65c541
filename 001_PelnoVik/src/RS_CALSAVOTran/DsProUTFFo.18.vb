' Holds two strongly typed tables nested in the DsProUTFFo DataSet:
' spUTFUpdateInterSwitchInValueDataTable, whose only column is a read-only integer RecCount, and
' TrnImportFileDataTable, which keeps references to eight columns. Each table can be built three
' ways. The public constructor names the table and creates its columns. The copying constructor
' takes settings from an existing table. The deserialization constructor, like Clone, rebinds the
' cached column fields through InitVars because the columns already exist. Row changes go through
' the overridden On* methods, which raise typed events. GetTypedTableSchema gives XmlSerializer
' the table's XML schema and adds the DataSet's schema to the schema set at most once.
Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute points XmlSerializer at the shared GetTypedTableSchema method, so
    ''' the schema comes from that method instead of reflection over the class's public members.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spUTFUpdateInterSwitchInValueDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFUpdateInterSwitchInValueRow)
        
        ''' <summary>
        ''' Cached reference to the RecCount column, which RecCountColumn returns. InitClass sets it
        ''' when the column is first created, and InitVars sets it when the column already exists
        ''' after deserialization or cloning.
        ''' </summary>
        Private columnRecCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The fixed name must match the table name the DataSet uses, because the DataSet and
            ' its XML schema look tables up by this name.
            Me.TableName = "spUTFUpdateInterSwitchInValue"
            ' Column creation in InitClass is bracketed by BeginInit and EndInit, so the table's
            ' initialization is finished only after the column has been added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies settings from an existing table. The table must belong to a DataSet, because
            ' the comparisons below read table.DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. A value the table only inherited from its DataSet is therefore not
            ' fixed on the new table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "fr-FR" on the table against
            ' "en-US" on the DataSet copies the table's locale, while equal names leave it unset.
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
            ' The base constructor has already restored the columns from the serialized data.
            ' InitVars therefore finds the existing RecCount column by name; adding a second
            ' column with that name would throw.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the size of the Rows collection, so it includes rows marked deleted
                ' whose deletion has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFUpdateInterSwitchInValueRow
            Get
                ' The cast always succeeds because NewRowFromBuilder creates every row of this
                ' table as the typed row class. An index outside 0 to Count - 1 throws, as the
                ' Rows indexer does.
                Return CType(Me.Rows(index),spUTFUpdateInterSwitchInValueRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRowChanging, OnRowChanged, OnRowDeleting and
        ''' OnRowDeleted overrides. Each passes the row already cast to its typed class together
        ''' with the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFUpdateInterSwitchInValueRowChanging As spUTFUpdateInterSwitchInValueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFUpdateInterSwitchInValueRowChanged As spUTFUpdateInterSwitchInValueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFUpdateInterSwitchInValueRowDeleting As spUTFUpdateInterSwitchInValueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFUpdateInterSwitchInValueRowDeleted As spUTFUpdateInterSwitchInValueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFUpdateInterSwitchInValueRow(ByVal row As spUTFUpdateInterSwitchInValueRow)
            ' The row must be one that NewspUTFUpdateInterSwitchInValueRow created from this table
            ' and that has not been added yet. Rows.Add rejects a row that belongs to another
            ' table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFUpdateInterSwitchInValueRow(ByVal RecCount As Integer) As spUTFUpdateInterSwitchInValueRow
            ' NewRow goes through NewRowFromBuilder, so this cast yields the typed row detached
            ' from the table.
            Dim rowspUTFUpdateInterSwitchInValueRow As spUTFUpdateInterSwitchInValueRow = CType(Me.NewRow,spUTFUpdateInterSwitchInValueRow)
            ' Values in the array follow column order. With one column, a call with 5 produces a
            ' row whose RecCount is 5.
            Dim columnValuesArray() As Object = New Object() {RecCount}
            rowspUTFUpdateInterSwitchInValueRow.ItemArray = columnValuesArray
            ' Adding the row fires the Changing and Changed events for the add before the row is
            ' returned.
            Me.Rows.Add(rowspUTFUpdateInterSwitchInValueRow)
            Return rowspUTFUpdateInterSwitchInValueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance and copies the schema into
            ' it. InitVars then points columnRecCount at the clone's own RecCount column instead
            ' of this table's.
            Dim cln As spUTFUpdateInterSwitchInValueDataTable = CType(MyBase.Clone,spUTFUpdateInterSwitchInValueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs an empty table of the same type, for example
            ' in Clone, so copies stay typed.
            Return New spUTFUpdateInterSwitchInValueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by name. If the table has no "RecCount" column, the collection returns
            ' Nothing and the field and RecCountColumn become Nothing.
            Me.columnRecCount = MyBase.Columns("RecCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column holds Integer values with no default expression. Element mapping writes
            ' it as a child element, not an attribute, when the table is saved as XML.
            Me.columnRecCount = New Global.System.Data.DataColumn("RecCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCount)
            ' With ReadOnly set, a RecCount value cannot be edited once it is in the table;
            ' AddspUTFUpdateInterSwitchInValueRow supplies the value when the row is created.
            Me.columnRecCount.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFUpdateInterSwitchInValueRow() As spUTFUpdateInterSwitchInValueRow
            ' The returned row is detached. It becomes part of the table only after
            ' AddspUTFUpdateInterSwitchInValueRow(row) or Rows.Add.
            Return CType(Me.NewRow,spUTFUpdateInterSwitchInValueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow and row loading call this factory, which is why every row in Rows
            ' can be cast to spUTFUpdateInterSwitchInValueRow.
            Return New spUTFUpdateInterSwitchInValueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds row arrays, so arrays such as those
            ' returned by Select hold the typed row class.
            Return GetType(spUTFUpdateInterSwitchInValueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged handlers run before the typed
            ' event. The event's backing delegate field is checked so that no event arguments are
            ' allocated when nobody is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.spUTFUpdateInterSwitchInValueRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFUpdateInterSwitchInValueRowChanged(Me, New spUTFUpdateInterSwitchInValueRowChangeEvent(CType(e.Row,spUTFUpdateInterSwitchInValueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The order matches OnRowChanged: base Changing handlers run first. An exception
            ' thrown by any Changing handler stops the change before it is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFUpdateInterSwitchInValueRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFUpdateInterSwitchInValueRowChanging(Me, New spUTFUpdateInterSwitchInValueRowChangeEvent(CType(e.Row,spUTFUpdateInterSwitchInValueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is deleted. Handlers can read its values only through
            ' DataRowVersion.Original; reading the current values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFUpdateInterSwitchInValueRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFUpdateInterSwitchInValueRowDeleted(Me, New spUTFUpdateInterSwitchInValueRowChangeEvent(CType(e.Row,spUTFUpdateInterSwitchInValueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting runs before the row is marked deleted, so handlers can still read its
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFUpdateInterSwitchInValueRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFUpdateInterSwitchInValueRowDeleting(Me, New spUTFUpdateInterSwitchInValueRowChangeEvent(CType(e.Row,spUTFUpdateInterSwitchInValueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFUpdateInterSwitchInValueRow(ByVal row As spUTFUpdateInterSwitchInValueRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it deleted.
            ' The row is then no longer tracked as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first particle accepts any number of elements, zero or more, from the XML Schema
            ' namespace; this is where the inline table schema goes when the table is serialized.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second particle requires at least one element from the DataSet diffgram
            ' namespace, which carries the row data together with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet's namespace and the typed table's class name.
            ' With them, a reader of the schema can tell which table type the XML belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFUpdateInterSwitchInValueDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the DataSet's target namespace, each one is
            ' compared with the DataSet's schema. The schema is added only if none of them is
            ' byte-for-byte identical.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' The DataSet schema is serialized once into s1. Each candidate is written into s2
                ' so the two outputs can be compared as bytes.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes before the next
                        ' candidate is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter: schemas of different lengths
                        ' cannot be identical, so only equal-length candidates are compared byte
                        ' by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream and stops at the end of s1
                            ' or at the first mismatch. For two 100-byte streams that differ at
                            ' byte 40, the loop stops with s1 at position 41, which is not 100, so
                            ' the search moves on to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in xs, so the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit, including the early return when a
                    ' match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs had the target namespace or none matched byte for byte,
            ' so the DataSet schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TrnImportFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnImportFileRow)
        
        ''' <summary>
        ''' The eight fields cache one DataColumn each and are returned by the matching *Column
        ''' properties. As in the first table, the public constructor sets them through InitClass,
        ''' and the deserialization constructor sets them through InitVars.
        ''' </summary>
        Private columnImportFileNo As Global.System.Data.DataColumn
        
        Private columnImportFileGroup As Global.System.Data.DataColumn
        
        Private columnImportFileType As Global.System.Data.DataColumn
        
        Private columnImportFileContent As Global.System.Data.DataColumn
        
        Private columnCre_ID As Global.System.Data.DataColumn
        
        Private columnAme_ID As Global.System.Data.DataColumn
        
        Private columnDateCreate As Global.System.Data.DataColumn
        
        Private columnDateUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The fixed name must match the table name the DataSet uses, because the DataSet looks
            ' tables up by this name.
            Me.TableName = "TrnImportFile"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Settings are copied the same way as in the first table: CaseSensitive, Locale and
            ' Namespace only when they differ from the owning DataSet. The source table must
            ' belong to a DataSet.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Column objects come back from the serialized data, so InitVars rebinds the cached
            ' fields instead of creating the columns again.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field, so its result depends on InitClass or
        ''' InitVars having run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportFileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportFileGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportFileTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportFileContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportFileContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cre_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCre_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ame_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAme_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateCreateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked deleted whose deletion has not yet been accepted, like the
                ' first table's Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrnImportFileRow
            Get
                ' The cast relies on the rows being created as TrnImportFileRow. An out-of-range
                ' index throws.
                Return CType(Me.Rows(index),TrnImportFileRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging: handlers receive the row already cast to
        ''' TrnImportFileRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TrnImportFileRowChanging As TrnImportFileRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
