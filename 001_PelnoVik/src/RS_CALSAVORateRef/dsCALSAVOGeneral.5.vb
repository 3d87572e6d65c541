' Defines two typed tables of one typed DataSet: one keyed by the pair qFieldName plus
' qValidGroup, the other by the triple qRepID, qTrusteeCode and RepParaneter. InitClass builds
' each table's columns, key and limits. InitVars rebinds the private column fields by name after a
' clone or deserialization, so the typed accessors refer to the columns the instance actually
' holds. The row-event overrides pass each base DataTable notification on to a typed event.
' GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet's schema to
' the caller's set only when no matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOGrpValidationCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOGrpValidationCalsavoRow)
            
            ''' <summary>
            ''' Rows.Find searches the primary key that InitClass declares, so the values must be
            ''' given in key column order: qFieldName, then qValidGroup. It returns Nothing when no
            ''' row has that pair, and the CType of Nothing then yields Nothing rather than failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFieldNameqValidGroup(ByVal qFieldName As String, ByVal qValidGroup As String) As aaDORDAVIOGrpValidationCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFieldName, qValidGroup}),aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and creates the new table through
            ''' CreateInstance, so the cast to the typed class holds. InitVars then points the
            ''' copy's column fields at the columns the copy actually contains. Without it, the
            ''' clone's typed column properties could return Nothing or columns of another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOGrpValidationCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOGrpValidationCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, for
            ''' example during Clone. Returning the typed class here is what lets Clone cast its
            ''' result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOGrpValidationCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name. The name indexer returns Nothing for an absent name,
            ''' so a renamed or missing column leaves its field Nothing instead of raising an error
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFieldName = MyBase.Columns("qFieldName")
                Me.columnqValidGroup = MyBase.Columns("qValidGroup")
                Me.columnSequence = MyBase.Columns("Sequence")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Adds the six columns in the order that fixes their ItemArray positions: qFieldName,
            ''' qValidGroup, Sequence, Description, KeyInDate, KeyInBy. It then makes the first two
            ''' columns the primary key and applies the null and length limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFieldName = New Global.System.Data.DataColumn("qFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFieldName)
                Me.columnqValidGroup = New Global.System.Data.DataColumn("qValidGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValidGroup)
                Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the primary key, which
                ' FindByqFieldNameqValidGroup depends on. Adding a second row with the same pair,
                ' such as ("A","G1") twice, throws a ConstraintException and the second row is not
                ' added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFieldName, Me.columnqValidGroup}, true))
                ' None of the six columns allows DBNull, so each value must be set before the row
                ' is added to Rows. Otherwise Rows.Add throws a NoNullAllowedException.
                Me.columnqFieldName.AllowDBNull = false
                ' String values longer than MaxLength are rejected with an exception. Here a
                ' 21-character field name fails, while one of 20 characters is accepted.
                Me.columnqFieldName.MaxLength = 20
                Me.columnqValidGroup.AllowDBNull = false
                Me.columnqValidGroup.MaxLength = 20
                Me.columnSequence.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' NewRow builds the row through NewRowFromBuilder, so the cast always holds. The row
            ''' starts detached and is not in the table until it is passed to Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGrpValidationCalsavoRow() As aaDORDAVIOGrpValidationCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base class calls this for every row it creates, including rows made while
            ''' loading or merging data. Every row in the table is therefore of the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOGrpValidationCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class to use when it builds arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before
            ''' typed subscribers. The action is passed through unchanged and the row is cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Testing the event's backing field skips building the event-args object when no
                ' handler is attached.
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanged(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed. An exception thrown by a handler here stops the
            ''' pending change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanging(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row is in the Deleted state. Handlers that read its
            ''' values must ask for DataRowVersion.Original, because reading current values throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleted(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers can still read its current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleting(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted. No pending delete is left for a later update. A row that is not in this
            ''' table causes an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGrpValidationCalsavoRow(ByVal row As aaDORDAVIOGrpValidationCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML: any number of XML Schema
            ''' elements, followed by one required diffgram element, plus two fixed attributes that
            ''' name the DataSet namespace and the table type. It also makes sure the DataSet schema
            ''' is present in xs, adding it only when no matching copy is found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard holds inline schema elements. It may occur zero times, and
                ' Decimal.MaxValue is how the schema object model marks maxOccurs as unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The diffgram wildcard has MinOccurs 1 and keeps the default MaxOccurs of 1, so
                ' the data section must appear exactly once.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh DataSet instance supplies the namespace value, so the attribute carries
                ' that instance's namespace and not any value changed on another DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOGrpValidationCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Duplicate detection happens only when xs already holds schemas for the same
                ' target namespace. Otherwise control falls through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate from xs is
                        ' then written into s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps one candidate's bytes from
                            ' piling onto the previous candidate's, which would break the length
                            ' test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without a byte comparison.
                            ' For example, 1200 bytes against 1199 moves straight on to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams and compares them.
                                ' The loop stops when s1 is exhausted or a pair of bytes differs.
                                ' AndAlso keeps ReadByte from being called once s1 is at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the schema
                                ' already in xs is reused and the method returns without adding a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop or an exception escapes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs had no schemas in that namespace or no candidate
                ' matched. The same complex type is returned on either path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
            
            ''' <summary>
            ''' These six column fields are set by InitClass when the table is built and reset by
            ''' InitVars after Clone or deserialization. The typed column properties simply return
            ''' them.
            ''' </summary>
            Private columnqRepID As Global.System.Data.DataColumn
            
            Private columnqTrusteeCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RepParaneter is the third part of the primary key and, like FileName, has no
            ''' practical length limit.
            ''' </summary>
            Private columnRepParaneter As Global.System.Data.DataColumn
            
            Private columnFileName As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before the columns are created. BeginInit and EndInit bracket
            ''' InitClass so the columns and key are applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOSendTrusteeRepCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but no columns or rows, from an existing table. It
            ''' reads table.DataSet directly, so the source table must belong to a DataSet, or a
            ''' NullReferenceException follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting them from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which is the culture name, so two
                ' cultures with the same name count as equal.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the column fields to those restored columns, since InitClass does not run
            ''' on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRepID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrusteeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepParaneterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepParaneter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileName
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
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this can
            ''' be larger than the number of live rows.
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
            ''' The index runs from 0 to Count - 1, and anything outside that range throws. Rows
            ''' marked Deleted are still returned by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSendTrusteeRepCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. Each carries the affected row as
            ''' aaDORDAVIOSendTrusteeRepCalsavoRow together with the change action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanging As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanged As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleting As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleted As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow. Rows.Add throws if the row already
            ''' belongs to a table, or if it breaks the null, length or key rules set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are matched to columns by position, in the order InitClass adds them. For
            ''' example, ("R1","T1","p","a.txt",someDate,"u1") produces a row with key
            ''' ("R1","T1","p"). A repeat of that key triple throws on Rows.Add, and that row is not
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String, ByVal FileName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Dim aaDORDAVIOSendTrusteeRepCalsavoRowResult As aaDORDAVIOSendTrusteeRepCalsavoRow = CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRepID, qTrusteeCode, RepParaneter, FileName, KeyInDate, KeyInBy}
                aaDORDAVIOSendTrusteeRepCalsavoRowResult.ItemArray = columnValuesArray
                Me.Rows.Add(aaDORDAVIOSendTrusteeRepCalsavoRowResult)
                Return aaDORDAVIOSendTrusteeRepCalsavoRowResult
            End Function
            
            ''' <summary>
            ''' Values must follow the key order qRepID, qTrusteeCode, RepParaneter. Nothing is
            ''' returned when no row matches all three.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRepIDqTrusteeCodeRepParaneter(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qRepID, qTrusteeCode, RepParaneter}),aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' As with the other table, InitVars rebinds the clone's column fields by name, so its
            ''' typed properties refer to the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOSendTrusteeRepCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create tables of this typed class, which keeps the cast in Clone
            ''' valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOSendTrusteeRepCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' A name that is absent from Columns leaves the matching field Nothing, because the
            ''' name lookup does not throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnRepParaneter = MyBase.Columns("RepParaneter")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The column order set here is the ItemArray order that
            ''' AddaaDORDAVIOSendTrusteeRepCalsavoRow relies on. The three-column key set here is
            ''' what FindByqRepIDqTrusteeCodeRepParaneter searches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnqTrusteeCode = New Global.System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnRepParaneter = New Global.System.Data.DataColumn("RepParaneter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepParaneter)
                Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileName)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Two rows may share qRepID and qTrusteeCode as long as RepParaneter differs. A
                ' full repeat of all three values throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRepID, Me.columnqTrusteeCode, Me.columnRepParaneter}, true))
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.MaxLength = 50
                Me.columnRepParaneter.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so RepParaneter and FileName are limited only by
                ' string size. The other string columns are capped at 50 or 20 characters.
                Me.columnRepParaneter.MaxLength = 2147483647
                Me.columnFileName.AllowDBNull = false
                Me.columnFileName.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                ' KeyInDate and KeyInBy must be supplied for every row, just like the key columns.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
        End Class
        
    End Class
    
End Namespace
