' Defines two strongly typed DataTable classes nested in the dsClSetting DataSet. One holds
' setting categories keyed by an integer SC_ID, and the other holds setting options looked up by
' the pair SO_S_Name and SO_Title. Each table keeps typed DataColumn fields, makes rows of its own
' row type through NewRowFromBuilder, and re-raises the base row events as typed events. After the
' base class has copied or restored the columns in Clone or deserialization, InitVars must run to
' point the typed fields at the columns the new table actually holds. GetTypedTableSchema gives
' the XML schema used for serialization and adds the DataSet schema to the caller's schema set
' only when an identical one is not already there.
Option Strict Off
Option Explicit On

Imports GZipEncoder
Imports FendarenCommonLib
Imports System
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml

Namespace RS_Setting
    
    Partial Public Class dsClSetting
        Inherits DataSet
        
        Partial Public Class _SettingCategoryDataTable
            Inherits TypedTableBase(Of _SettingCategoryRow)
            
            ''' <summary>
            ''' The four typed row events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events. The On... overrides below raise them only when at least one
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingCategoryRowChanging As _SettingCategoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingCategoryRowChanged As _SettingCategoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingCategoryRowDeleting As _SettingCategoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingCategoryRowDeleted As _SettingCategoryRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that must first come from New_SettingCategoryRow. Rows.Add checks the
            ''' SC_ID primary key and the non-null rules, so a duplicate SC_ID or a missing title or
            ''' type throws and the row stays detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_SettingCategoryRow(ByVal row As _SettingCategoryRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it, so the caller can keep a
            ''' reference to the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_SettingCategoryRow(ByVal SC_ID As Integer, ByVal SC_Title As String, ByVal SC_Type As String) As _SettingCategoryRow
                Dim row_SettingCategoryRow As _SettingCategoryRow = CType(Me.NewRow,_SettingCategoryRow)
                ' The array order must match the column order InitClass creates: SC_ID, SC_Title,
                ' SC_Type. For example, Add_SettingCategoryRow(3, "General", "Text") puts 3 in
                ' SC_ID, "General" in SC_Title and "Text" in SC_Type.
                Dim columnValuesArray() As Object = New Object() {SC_ID, SC_Title, SC_Type}
                row_SettingCategoryRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_SettingCategoryRow)
                Return row_SettingCategoryRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindBySC_ID(ByVal SC_ID As Integer) As _SettingCategoryRow
                ' Rows.Find searches the primary key that InitClass sets on SC_ID. It returns
                ' Nothing when no row has that id, so callers must test the result before using
                ' it.
                Return CType(Me.Rows.Find(New Object() {SC_ID}),_SettingCategoryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the typed column fields. InitVars then
                ' points them at the clone's own columns, so that later access to those fields
                ' does not return Nothing or a column of the source table.
                Dim cln As _SettingCategoryDataTable = CType(MyBase.Clone,_SettingCategoryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a fresh table of the same kind, as in
                ' Clone, so the copy is a _SettingCategoryDataTable and not a plain DataTable.
                Return New _SettingCategoryDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Finds the columns by name in the existing collection instead of creating them. A
                ' name that is not present leaves its field as Nothing.
                Me.columnSC_ID = MyBase.Columns("SC_ID")
                Me.columnSC_Title = MyBase.Columns("SC_Title")
                Me.columnSC_Type = MyBase.Columns("SC_Type")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the three columns with their CLR types. It runs once, when a new empty
                ' table is built.
                Me.columnSC_ID = New DataColumn("SC_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSC_ID)
                Me.columnSC_Title = New DataColumn("SC_Title", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSC_Title)
                Me.columnSC_Type = New DataColumn("SC_Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSC_Type)
                ' Passing True marks this unique constraint as the primary key on SC_ID, and
                ' FindBySC_ID depends on that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSC_ID}, true))
                Me.columnSC_ID.AllowDBNull = false
                Me.columnSC_ID.Unique = true
                Me.columnSC_Title.AllowDBNull = false
                ' Limits SC_Title to 50 characters and SC_Type to 15. Assigning a longer string
                ' throws, whether on a single column or through ItemArray.
                Me.columnSC_Title.MaxLength = 50
                Me.columnSC_Type.AllowDBNull = false
                Me.columnSC_Type.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_SettingCategoryRow() As _SettingCategoryRow
                ' Returns a detached row with the typed shape but no values. It joins the table
                ' only when Add_SettingCategoryRow(row) is called.
                Return CType(Me.NewRow,_SettingCategoryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This lets every row the base table creates, including rows made while loading or
                ' merging, be a _SettingCategoryRow, which the casts in this class rely on.
                Return New _SettingCategoryRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class the element type it uses when building typed row arrays.
                Return GetType(_SettingCategoryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden ...Event field is the backing delegate of the event and is Nothing
                ' when no handler is attached. The check avoids creating an event-args object for
                ' nobody.
                If (Not (Me._SettingCategoryRowChangedEvent) Is Nothing) Then
                    RaiseEvent _SettingCategoryRowChanged(Me, New _SettingCategoryRowChangeEvent(CType(e.Row,_SettingCategoryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowChanging. A handler may throw here to reject the change
                ' before it is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me._SettingCategoryRowChangingEvent) Is Nothing) Then
                    RaiseEvent _SettingCategoryRowChanging(Me, New _SettingCategoryRowChangeEvent(CType(e.Row,_SettingCategoryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowDeleted, which is raised after the row has been marked
                ' deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me._SettingCategoryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _SettingCategoryRowDeleted(Me, New _SettingCategoryRowChangeEvent(CType(e.Row,_SettingCategoryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowDeleting, which is raised before the delete takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me._SettingCategoryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _SettingCategoryRowDeleting(Me, New _SettingCategoryRowChangeEvent(CType(e.Row,_SettingCategoryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_SettingCategoryRow(ByVal row As _SettingCategoryRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so no pending delete is left for GetChanges to report.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Returns the complex type that describes this table when it is serialized as XML.
                ' It also makes sure the schema of the whole DataSet is present in the caller's
                ' schema set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The new DataSet instance supplies only its namespace and its serializable
                ' schema.
                Dim ds As PelnoVik.RS_Setting.dsClSetting = New PelnoVik.RS_Setting.dsClSetting()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' which is the inline schema, and Lax lets the validator skip parts it cannot
                ' resolve.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, which carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let the reader of the schema
                ' recognise which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_SettingCategoryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when some schema is already registered under
                ' the same target namespace. Otherwise the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and then compared against
                        ' each registered schema under that namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so its bytes and
                            ' length describe only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot be equal, so the byte loop runs
                            ' only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' This compares one byte at a time and stops at the first mismatch
                                ' or at the end of s1. ReadByte moves the position even on a
                                ' mismatch, so with two 1200-byte streams that differ at index 37,
                                ' s1.Position stops at 38.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding, so the set never holds the same schema
                                ' twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no identical schema was found, including the case where the namespace
                ' held schemas that differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _SettingOptionDataTable
            Inherits TypedTableBase(Of _SettingOptionRow)
            
            ''' <summary>
            ''' Typed handles to the option columns. The constructor builds them and InitVars
            ''' rebinds them after a Clone or deserialization.
            ''' </summary>
            Private columnSO_S_Name As DataColumn
            
            Private columnSO_Title As DataColumn
            
            Private columnSO_Value As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket the column setup, so constraints and column settings
            ''' made in InitClass are completed together at EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_SettingOption"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows. The
            ''' source table must belong to a DataSet, because its DataSet's settings are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps the value it takes
                ' from its own DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString rather than by
                ' object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' This is the deserialization constructor. The base class restores columns and
                ' rows from the serialized data, and InitVars binds the typed column fields to
                ' them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These column properties return the fields set by the constructor or InitVars, which
            ''' makes them useful for building expressions or reading column settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SO_S_NameColumn() As DataColumn
                Get
                    Return Me.columnSO_S_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SO_TitleColumn() As DataColumn
                Get
                    Return Me.columnSO_Title
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SO_ValueColumn() As DataColumn
                Get
                    Return Me.columnSO_Value
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designers' property lists. It is the same as
            ''' Rows.Count.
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
            ''' Indexes by position and casts to the typed row. An index outside 0 to Count minus 1
            ''' throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _SettingOptionRow
                Get
                    Return CType(Me.Rows(index),_SettingOptionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed option row events, raised from the On... overrides only when a handler is
            ''' attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingOptionRowChanging As _SettingOptionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingOptionRowChanged As _SettingOptionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingOptionRowDeleting As _SettingOptionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SettingOptionRowDeleted As _SettingOptionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by this table. The key on the SO_S_Name and SO_Title pair rejects
            ''' a duplicate pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_SettingOptionRow(ByVal row As _SettingOptionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills and adds a row in one call and returns the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_SettingOptionRow(ByVal SO_S_Name As String, ByVal SO_Title As String, ByVal SO_Value As String) As _SettingOptionRow
                Dim row_SettingOptionRow As _SettingOptionRow = CType(Me.NewRow,_SettingOptionRow)
                ' The array order must match the column order SO_S_Name, SO_Title, SO_Value. For
                ' example, Add_SettingOptionRow("Backup", "Interval", "30") stores "30" as the
                ' value of the Interval option under the Backup setting name.
                Dim columnValuesArray() As Object = New Object() {SO_S_Name, SO_Title, SO_Value}
                row_SettingOptionRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_SettingOptionRow)
                Return row_SettingOptionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindBySO_S_NameSO_Title(ByVal SO_S_Name As String, ByVal SO_Title As String) As _SettingOptionRow
                ' Rows.Find depends on the table's primary key, and the two values must be given
                ' in that key's column order. It returns Nothing when no row holds that name and
                ' title pair.
                Return CType(Me.Rows.Find(New Object() {SO_S_Name, SO_Title}),_SettingOptionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As with the category table, InitVars rebinds the typed column fields to the
                ' columns of the cloned table.
                Dim cln As _SettingOptionDataTable = CType(MyBase.Clone,_SettingOptionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base class create an empty _SettingOptionDataTable when it copies or
                ' clones this table.
                Return New _SettingOptionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the existing columns by name and leaves a field as Nothing if its
                ' column is absent. It does not create columns.
                Me.columnSO_S_Name = MyBase.Columns("SO_S_Name")
                Me.columnSO_Title = MyBase.Columns("SO_Title")
                Me.columnSO_Value = MyBase.Columns("SO_Value")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
