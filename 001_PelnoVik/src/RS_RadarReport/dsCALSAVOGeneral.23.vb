' Holds typed in-memory tables for a report dataset: one table forwards its row change and delete
' notifications as typed events and publishes its XML schema, and the `_EmailSetting` table stores
' mail configuration as fifteen required columns keyed uniquely on `qEmailSettingID`. The public
' constructor names the table and then builds its columns and constraints between `BeginInit` and
' `EndInit`. Clones and deserialized copies instead get their columns from the base class, so
' `InitVars` re-binds the cached column fields by name. `NewRow` goes through `NewRowFromBuilder`,
' so every row the table creates is an `_EmailSettingRow`, which the typed indexer, `Find` and add
' methods then cast back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class pConvertNoToLetterDataTable
            Inherits TypedTableBase(Of pConvertNoToLetterRow)
            
            ''' <summary>
            ''' Called by `DataTable` before a row change is committed, so typed subscribers see the
            ''' proposed change while it can still be aborted by throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the untyped `RowChanging` handlers always run ahead
                ' of the typed `pConvertNoToLetterRowChanging` handlers.
                MyBase.OnRowChanging(e)
                ' The backing field of the event is `Nothing` while no handler is attached, so the
                ' row cast and the allocation of the typed event arguments are skipped in that
                ' case.
                If (Not (Me.pConvertNoToLetterRowChangingEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowChanging(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted and passes on the same row and action to
            ''' typed `pConvertNoToLetterRowDeleted` subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base notification comes first, which keeps untyped handlers ahead of typed
                ' ones, as in the other overrides.
                MyBase.OnRowDeleted(e)
                ' Same guard as in `OnRowChanging`: with no subscriber, no typed event arguments
                ' are built.
                If (Not (Me.pConvertNoToLetterRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowDeleted(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked deleted, giving typed subscribers a last look at the row
            ''' while its current values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base `RowDeleting` event is raised before the typed one.
                MyBase.OnRowDeleting(e)
                ' The typed event is raised only when at least one `pConvertNoToLetterRowDeleting`
                ' handler is attached.
                If (Not (Me.pConvertNoToLetterRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowDeleting(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection entirely rather than marking it deleted, the
            ''' same as `Delete` followed by `AcceptChanges`, so no pending deletion is left for a
            ''' later update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepConvertNoToLetterRow(ByVal row As pConvertNoToLetterRow)
                ' `DataRowCollection.Remove` throws when the row does not belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table by returning a complex type of two
            ''' wildcard particles plus two fixed attributes. It also registers the whole dataset
            ''' schema in `xs` unless a byte-identical schema is already present under the same
            ''' target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its `Namespace` and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so an inline schema may or may not precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram namespace and is required once, because
                ' `MaxOccurs` keeps its default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed `namespace` attribute ties the type to the dataset's own namespace.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed `tableTypeName` attribute records which typed table class the wildcard
                ' content maps to.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pConvertNoToLetterDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is serialized and compared against the existing entries
                ' before anything is added to `xs`.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when `xs` already holds schemas for the same target namespace is a
                ' duplicate possible, so the byte comparison runs only then.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' `s1` holds the dataset schema once; `s2` is reused for each candidate schema
                    ' in the set.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema registered under the target namespace, since several
                        ' may share it.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating `s2` before each write keeps bytes from the previous
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time until the end or the
                                ' first difference. If equal 100-byte streams are compared, the
                                ' loop ends with `s1.Position` at 100. If they differ in the 40th
                                ' byte, that read has already moved `s1.Position` to 40, so the
                                ' check below fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of `s1` means every byte matched, so the type
                                ' is returned without adding a second copy of the schema; the
                                ' `Finally` block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in `Finally` releases both streams on every path: a match, no
                        ' match, or an exception from `Write`.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no stored schema matched byte for byte.
                ' A differing schema under the same target namespace is then added alongside the
                ' existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _EmailSettingDataTable
            Inherits TypedTableBase(Of _EmailSettingRow)
            
            ''' <summary>
            ''' These column fields cache the table's `DataColumn` objects. `InitClass` sets them on
            ''' a new table, and `InitVars` re-resolves them by name on clones and deserialized
            ''' tables.
            ''' </summary>
            Private columnqEmailSettingID As DataColumn
            
            Private columnEmailSubject As DataColumn
            
            Private columnEmailLine1 As DataColumn
            
            Private columnEmailLine2 As DataColumn
            
            Private columnEmailLine3 As DataColumn
            
            Private columnEmailLine4 As DataColumn
            
            Private columnEmailLine5 As DataColumn
            
            Private columnEmailFilePath As DataColumn
            
            Private columnEmailUser As DataColumn
            
            Private columnEmailPassword As DataColumn
            
            Private columnEmailAddress As DataColumn
            
            Private columnEmailPort As DataColumn
            
            Private columnEmailHost As DataColumn
            
            Private columnAttachmentPassword As DataColumn
            
            Private columnEmailCc As DataColumn
            
            ''' <summary>
            ''' Creates an empty `_EmailSetting` table with its full column set and constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailSetting"
                ' `BeginInit` and `EndInit` bracket the column and constraint setup in
                ' `InitClass`, so the table treats it as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but adds no columns and does not
            ''' call `InitVars`. `table.DataSet` must not be `Nothing`, because each check below
            ''' reads from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its dataset's value, so settings inherited from the dataset stay
                ' inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, so two culture objects with the
                ' same name count as equal.
                If (Not (table.Locale.ToString = table.DataSet.Locale.ToString)) Then
                    Me.Locale = table.Locale
                End If
                If (Not (table.Namespace = table.DataSet.Namespace)) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during binary deserialization. The base constructor restores the columns from
            ''' `info`, and `InitVars` then points the cached fields at them, since `InitClass` is
            ''' not run on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, which is `Nothing` until `InitClass`
            ''' or `InitVars` has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEmailSettingIDColumn() As DataColumn
                Get
                    Return Me.columnqEmailSettingID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailSubjectColumn() As DataColumn
                Get
                    Return Me.columnEmailSubject
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine1Column() As DataColumn
                Get
                    Return Me.columnEmailLine1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine2Column() As DataColumn
                Get
                    Return Me.columnEmailLine2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine3Column() As DataColumn
                Get
                    Return Me.columnEmailLine3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine4Column() As DataColumn
                Get
                    Return Me.columnEmailLine4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine5Column() As DataColumn
                Get
                    Return Me.columnEmailLine5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailFilePathColumn() As DataColumn
                Get
                    Return Me.columnEmailFilePath
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailUserColumn() As DataColumn
                Get
                    Return Me.columnEmailUser
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPasswordColumn() As DataColumn
                Get
                    Return Me.columnEmailPassword
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailAddressColumn() As DataColumn
                Get
                    Return Me.columnEmailAddress
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPortColumn() As DataColumn
                Get
                    Return Me.columnEmailPort
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailHostColumn() As DataColumn
                Get
                    Return Me.columnEmailHost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttachmentPasswordColumn() As DataColumn
                Get
                    Return Me.columnAttachmentPassword
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailCcColumn() As DataColumn
                Get
                    Return Me.columnEmailCc
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers; it reports the same number as `Rows.Count`.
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
            ''' Casts the row at `index` to the typed row. Because `NewRowFromBuilder` creates every
            ''' row, the cast holds, and an index outside 0 to `Count - 1` throws from the
            ''' underlying collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailSettingRow
                Get
                    Return CType(Me.Rows(index),_EmailSettingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the `DataTable` row events, carrying the row as an
            ''' `_EmailSettingRow` together with the row action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowChanging As _EmailSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowChanged As _EmailSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowDeleting As _EmailSettingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowDeleted As _EmailSettingRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row created by this table's `NewRow` or `New_EmailSettingRow`. A row that
            ''' already belongs to a table, a `DBNull` in any column, or a duplicate
            ''' `qEmailSettingID` makes `Rows.Add` throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailSettingRow(ByVal row As _EmailSettingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call and returns it. Arguments are matched to
            ''' columns by position, so their order must stay the same as the column order built in
            ''' `InitClass`.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailSettingRow( _
                        ByVal qEmailSettingID As String,  _
                        ByVal EmailSubject As String,  _
                        ByVal EmailLine1 As String,  _
                        ByVal EmailLine2 As String,  _
                        ByVal EmailLine3 As String,  _
                        ByVal EmailLine4 As String,  _
                        ByVal EmailLine5 As String,  _
                        ByVal EmailFilePath As String,  _
                        ByVal EmailUser As String,  _
                        ByVal EmailPassword As String,  _
                        ByVal EmailAddress As String,  _
                        ByVal EmailPort As Integer,  _
                        ByVal EmailHost As String,  _
                        ByVal AttachmentPassword As String,  _
                        ByVal EmailCc As String) As _EmailSettingRow
                Dim row_EmailSettingRow As _EmailSettingRow = CType(Me.NewRow,_EmailSettingRow)
                ' Positions line up with the columns: the first value goes to `qEmailSettingID`,
                ' the third to `EmailLine1`, and the twelfth, the only `Integer`, to `EmailPort`.
                Dim columnValuesArray() As Object = New Object() {qEmailSettingID, EmailSubject, EmailLine1, EmailLine2, EmailLine3, EmailLine4, EmailLine5, EmailFilePath, EmailUser, EmailPassword, EmailAddress, EmailPort, EmailHost, AttachmentPassword, EmailCc}
                ' Assigning `ItemArray` checks each value against its column's type and
                ' `MaxLength`, so, for example, a 501-character `EmailSubject` is rejected before
                ' the row is added.
                row_EmailSettingRow.ItemArray = columnValuesArray
                ' Adding the row is where the unique key and the non-null rules are enforced
                ' against the rows already present.
                Me.Rows.Add(row_EmailSettingRow)
                Return row_EmailSettingRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key set by the unique constraint in `InitClass`,
            ''' and returns `Nothing` when no row has that `qEmailSettingID`.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEmailSettingID(ByVal qEmailSettingID As String) As _EmailSettingRow
                Return CType(Me.Rows.Find(New Object() {qEmailSettingID}),_EmailSettingRow)
            End Function
            
            ''' <summary>
            ''' The base `Clone` copies the schema without the data and builds the new table through
            ''' `CreateInstance`. `InitVars` then re-reads the cached column fields from the clone's
            ''' own `Columns` collection, so the clone's properties return the clone's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _EmailSettingDataTable = CType(MyBase.Clone,_EmailSettingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base `DataTable` operations such as `Clone` create this typed table instead of
            ''' a plain `DataTable`.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _EmailSettingDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each cached field by column name. A name missing from `Columns` leaves that
            ''' field `Nothing`, because the name indexer returns `Nothing` for an unknown column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEmailSettingID = MyBase.Columns("qEmailSettingID")
                Me.columnEmailSubject = MyBase.Columns("EmailSubject")
                Me.columnEmailLine1 = MyBase.Columns("EmailLine1")
                Me.columnEmailLine2 = MyBase.Columns("EmailLine2")
                Me.columnEmailLine3 = MyBase.Columns("EmailLine3")
                Me.columnEmailLine4 = MyBase.Columns("EmailLine4")
                Me.columnEmailLine5 = MyBase.Columns("EmailLine5")
                Me.columnEmailFilePath = MyBase.Columns("EmailFilePath")
                Me.columnEmailUser = MyBase.Columns("EmailUser")
                Me.columnEmailPassword = MyBase.Columns("EmailPassword")
                Me.columnEmailAddress = MyBase.Columns("EmailAddress")
                Me.columnEmailPort = MyBase.Columns("EmailPort")
                Me.columnEmailHost = MyBase.Columns("EmailHost")
                Me.columnAttachmentPassword = MyBase.Columns("AttachmentPassword")
                Me.columnEmailCc = MyBase.Columns("EmailCc")
            End Sub
            
            ''' <summary>
            ''' The order in which columns are added here sets their positions, which `ItemArray`
            ''' and the value-based `Add_EmailSettingRow` overload rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEmailSettingID = New DataColumn("qEmailSettingID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEmailSettingID)
                Me.columnEmailSubject = New DataColumn("EmailSubject", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailSubject)
                Me.columnEmailLine1 = New DataColumn("EmailLine1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine1)
                Me.columnEmailLine2 = New DataColumn("EmailLine2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine2)
                Me.columnEmailLine3 = New DataColumn("EmailLine3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine3)
                Me.columnEmailLine4 = New DataColumn("EmailLine4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine4)
                Me.columnEmailLine5 = New DataColumn("EmailLine5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine5)
                Me.columnEmailFilePath = New DataColumn("EmailFilePath", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailFilePath)
                Me.columnEmailUser = New DataColumn("EmailUser", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailUser)
                Me.columnEmailPassword = New DataColumn("EmailPassword", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailPassword)
                Me.columnEmailAddress = New DataColumn("EmailAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailAddress)
                Me.columnEmailPort = New DataColumn("EmailPort", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailPort)
                Me.columnEmailHost = New DataColumn("EmailHost", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailHost)
                Me.columnAttachmentPassword = New DataColumn("AttachmentPassword", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachmentPassword)
                Me.columnEmailCc = New DataColumn("EmailCc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailCc)
                ' Passing `true` makes this unique constraint the primary key, which
                ' `FindByqEmailSettingID` needs for `Rows.Find` to work.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEmailSettingID}, true))
                ' The key must be present, unique and no longer than 100 characters.
                Me.columnqEmailSettingID.AllowDBNull = false
                Me.columnqEmailSettingID.Unique = true
                Me.columnqEmailSettingID.MaxLength = 100
                ' Every column in this table disallows `DBNull` and none sets a default value, so
                ' a row must have all fifteen values set before it can be added.
                Me.columnEmailSubject.AllowDBNull = false
                Me.columnEmailSubject.MaxLength = 500
                Me.columnEmailLine1.AllowDBNull = false
                ' The five body-line columns each accept up to 3000 characters.
                Me.columnEmailLine1.MaxLength = 3000
                Me.columnEmailLine2.AllowDBNull = false
                Me.columnEmailLine2.MaxLength = 3000
                Me.columnEmailLine3.AllowDBNull = false
                Me.columnEmailLine3.MaxLength = 3000
                Me.columnEmailLine4.AllowDBNull = false
                Me.columnEmailLine4.MaxLength = 3000
                Me.columnEmailLine5.AllowDBNull = false
                Me.columnEmailLine5.MaxLength = 3000
                Me.columnEmailFilePath.AllowDBNull = false
                Me.columnEmailFilePath.MaxLength = 150
                Me.columnEmailUser.AllowDBNull = false
                Me.columnEmailUser.MaxLength = 50
                Me.columnEmailPassword.AllowDBNull = false
                Me.columnEmailPassword.MaxLength = 255
                Me.columnEmailAddress.AllowDBNull = false
                Me.columnEmailAddress.MaxLength = 100
                ' `EmailPort` gets no `MaxLength` because it is an `Integer` column, and
                ' `MaxLength` applies only to text columns.
                Me.columnEmailPort.AllowDBNull = false
                Me.columnEmailHost.AllowDBNull = false
                Me.columnEmailHost.MaxLength = 50
                Me.columnAttachmentPassword.AllowDBNull = false
                Me.columnAttachmentPassword.MaxLength = 100
                Me.columnEmailCc.AllowDBNull = false
                Me.columnEmailCc.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. Its columns start as `DBNull`, so each must be
            ''' assigned before the row is passed to `Add_EmailSettingRow`.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailSettingRow() As _EmailSettingRow
                Return CType(Me.NewRow,_EmailSettingRow)
            End Function
            
            ''' <summary>
            ''' `NewRow` calls this, which is why every row created by this table is an
            ''' `_EmailSettingRow` and the casts in this class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailSettingRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base `DataTable`, which uses it when it builds
            ''' arrays of this table's rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_EmailSettingRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
