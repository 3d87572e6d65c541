' Defines two strongly typed table classes nested inside the DsProGenBo DataSet. Each one wraps
' plain DataTable rows in its own row class and offers typed indexing, add and remove helpers, and
' typed row events. Each constructor follows a fixed order: set the table name, call BeginInit,
' run InitClass, then call EndInit. The copy constructor and the serialization constructor rebuild
' the same state by other routes. GetTypedTableSchema gives XML serialization a schema type for
' the first table and adds the DataSet's schema to the caller's schema set only when no matching
' copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spXenosFWDMaturityReconDataTable
            Inherits Global.System.Data.TypedTableBase(Of spXenosFWDMaturityReconRow)
            
            ''' <summary>
            ''' Builds an empty spXenosFWDMaturityRecon table. The name is set before BeginInit, so
            ''' InitClass runs against a table that is already named, and the BeginInit/EndInit pair
            ''' treats the setup as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spXenosFWDMaturityRecon"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. TableName, Prefix and MinimumCapacity are
            ''' always copied. CaseSensitive, Locale and Namespace are copied only when the source
            ''' overrides its DataSet, so otherwise the new table keeps inheriting them. The source
            ''' table must belong to a DataSet, because table.DataSet is dereferenced on each of
            ''' these checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their names. For example, a table set to "fr-FR" inside
                ' a DataSet set to "en-US" has its locale copied, while two "en-US" settings leave
                ' Locale alone.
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
            ''' The base constructor restores the table from serialized data, and then InitVars
            ''' runs, the same follow-up step that Clone performs on its copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps this property out of designer property
            ''' grids.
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
            ''' Default indexer over Rows. The cast always holds because NewRowFromBuilder makes
            ''' every row of this table a spXenosFWDMaturityReconRow. An index outside 0 to Count -
            ''' 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spXenosFWDMaturityReconRow
                Get
                    Return CType(Me.Rows(index),spXenosFWDMaturityReconRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row events are raised from the OnRow overrides below, always after the
            ''' base DataTable events for the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanging As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanged As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleting As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleted As spXenosFWDMaturityReconRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built. DataRowCollection.Add rejects a row that belongs
            ''' to another table or is already in this one, so create the row with
            ''' NewspXenosFWDMaturityReconRow first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, and returns that row so the caller can
            ''' set it further.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Dim rowspXenosFWDMaturityReconRow As spXenosFWDMaturityReconRow = CType(Me.NewRow,spXenosFWDMaturityReconRow)
                ' An upper bound of -1 makes a zero-length array, so assigning it to ItemArray
                ' supplies no values and the row keeps its default column values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspXenosFWDMaturityReconRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspXenosFWDMaturityReconRow)
                Return rowspXenosFWDMaturityReconRow
            End Function
            
            ''' <summary>
            ''' The base Clone gets its new table from CreateInstance, which is why the cast to this
            ''' class succeeds. InitVars then runs on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spXenosFWDMaturityReconDataTable = CType(MyBase.Clone,spXenosFWDMaturityReconDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The hook that the base DataTable uses whenever it needs a fresh table of the same
            ''' type, for example during Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spXenosFWDMaturityReconDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet part of the table. It appears in Rows and
            ''' Count only after it is passed to AddspXenosFWDMaturityReconRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Return CType(Me.NewRow,spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this builder hook, so each row this table makes is the typed row class.
            ''' The casts in Item and in the event overrides depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spXenosFWDMaturityReconRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to expect when it creates arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers run before the typed
            ''' event. The check on the backing Event field skips building the typed arguments when
            ''' nobody is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spXenosFWDMaturityReconRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so handlers can tell an Add from a
                    ' Change or a Commit.
                    RaiseEvent spXenosFWDMaturityReconRowChanged(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, so typed handlers still see the row as it was
            ''' before the edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spXenosFWDMaturityReconRowChangingEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowChanging(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is marked Deleted, and reading its current values
            ''' throws DeletedRowInaccessibleException, so handlers should only use the row
            ''' reference or its original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spXenosFWDMaturityReconRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowDeleted(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row is still readable, which makes this the event to use when a
            ''' handler needs the values of the row being deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spXenosFWDMaturityReconRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowDeleting(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deleted
            ''' row is left behind for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute points XML serialization here to get this table's schema
            ''' type. The type is a sequence with two wildcards and two fixed attributes, and the
            ''' DataSet's own schema is merged into xs so that the wildcards can be resolved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The DataSet instance is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements appear, including none at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once, and MaxOccurs is left at its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace and table type name lets a reader check which DataSet and
                ' table class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spXenosFWDMaturityReconDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace are the stored
                ' schemas compared byte by byte. Otherwise the code goes straight to adding
                ' dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written to s1 once. Each candidate is written to s2 after
                        ' SetLength(0) clears the previous candidate's bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop is
                            ' skipped. For example, a 118-byte candidate is never compared against
                            ' a 120-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' end of s1 or at the first differing byte, so a difference at
                                ' byte 10 of 120 leaves s1.Position at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A candidate judged equal means the schema is already registered,
                                ' so the method returns without calling xs.Add, which keeps xs
                                ' from holding two copies of the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none of its schemas matched,
                ' so dsSchema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Each of these seven fields holds one column of BoAAAPHMTempTrn, and each is returned
            ''' unchanged by the matching Column property below.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnExtFundCode As Global.System.Data.DataColumn
            
            Private columnExtStockCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnExtUFV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty BoAAAPHMTempTrn table in the same order as the other table: name,
            ''' BeginInit, InitClass, then EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAPHMTempTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Uses the same copy rules as the first table. TableName, Prefix and MinimumCapacity
            ''' are always copied, and the other three settings are copied only when they differ
            ''' from the source's DataSet.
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
            ''' The base constructor rebuilds the table from serialized data, and InitVars then runs
            ''' as it does in the first table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties hand out the DataColumn objects themselves. They are useful
            ''' for reading row values or naming a column without repeating its string name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtStockCode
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
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other Column properties, this returns whatever the field currently holds
            ''' and does no lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from designer property grids, as in the first
            ''' table.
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
            ''' Casts the row at the given index. An index outside 0 to Count - 1 throws from the
            ''' Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMTempTrnRow
                Get
                    Return CType(Me.Rows(index),BoAAAPHMTempTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, carrying the row as BoAAAPHMTempTrnRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanging As BoAAAPHMTempTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanged As BoAAAPHMTempTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
