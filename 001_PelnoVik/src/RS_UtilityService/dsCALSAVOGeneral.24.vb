' Holds members of two typed tables nested in the dsCALSAVOGeneral dataset. The first is
' pConvertNoToLetterDataTable's row events, row removal and XML schema provider. The second is
' _EmailSettingDataTable, a fifteen-column table of mail settings keyed by qEmailSettingID. Base
' DataTable row notifications are turned into typed events, and rows enter and leave through typed
' add, find and remove helpers that cast to the row classes. The email table's columns are built
' once in InitClass, while InitVars only looks the same columns up by name. For that reason the
' deserialization constructor and Clone, which receive columns already built, call InitVars before
' the column properties can be used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pConvertNoToLetterDataTable
            Inherits TypedTableBase(Of pConvertNoToLetterRow)
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so the table's ordinary RowChanging event fires before
                ' the typed one. A handler that throws here stops the pending change from being
                ' applied.
                MyBase.OnRowChanging(e)
                ' The event's backing delegate is Nothing while no handler is attached, so this
                ' check skips building the typed argument and the cast in that case.
                If (Not (Me.pConvertNoToLetterRowChangingEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row class, and the typed argument keeps the
                    ' action from the untyped one, such as Add or Change.
                    RaiseEvent pConvertNoToLetterRowChanging(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Runs after the row has been marked deleted, so handlers of the typed event can
                ' read its values only through the original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pConvertNoToLetterRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowDeleted(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete takes effect, letting typed handlers inspect the row's
                ' current values or abort the delete by throwing.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pConvertNoToLetterRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pConvertNoToLetterRowDeleting(Me, New pConvertNoToLetterRowChangeEvent(CType(e.Row,pConvertNoToLetterRow), e.Action))
                End If
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepConvertNoToLetterRow(ByVal row As pConvertNoToLetterRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' deleted, so no pending delete remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider. It returns a complex type describing the table as
            ''' optional schema content followed by diffgram content, and makes sure the caller's
            ''' schema set holds the dataset schema. The same type object is returned whether or not
            ''' that schema had to be added.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' First wildcard: any number of elements, including none, from the XML Schema
                ' namespace, processed laxly, which allows an inline schema to precede the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' Second wildcard requires at least one element from the diffgram namespace, the
                ' format DataSet uses to write rows together with their change state; MaxOccurs
                ' keeps its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tie the type to this dataset's namespace and to the
                ' table class name, so a reader can tell which typed table the content belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pConvertNoToLetterDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before adding the dataset schema, look for a copy already registered under the
                ' same target namespace, so the set does not receive it twice.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the dataset schema once; each candidate is then written into s2
                        ' for a byte-by-byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from an
                            ' earlier, longer candidate from altering the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length acts as a cheap filter: for example, 2048 bytes against
                            ' 2050 skips the candidate without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or
                                ' right after the first pair of bytes that differ. AndAlso
                                ' prevents any read once s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both streams on the early Return inside the
                        ' loop as well as on exceptions.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the dataset
                ' schema is registered for the caller before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _EmailSettingDataTable
            Inherits TypedTableBase(Of _EmailSettingRow)
            
            ''' <summary>
            ''' Cached column references for typed access. InitClass fills them when it builds the
            ''' table, and InitVars refills them by name after deserialization or Clone.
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
            
            ''' <summary>
            ''' EmailPort is the only non-string column; InitClass gives it the Integer type.
            ''' </summary>
            Private columnEmailPort As DataColumn
            
            Private columnEmailHost As DataColumn
            
            Private columnAttachmentPassword As DataColumn
            
            Private columnEmailCc As DataColumn
            
            ''' <summary>
            ''' Builds an empty table. The name is set first, then InitClass adds the columns and
            ''' constraints between BeginInit and EndInit, so the table finishes initializing as one
            ''' batch.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_EmailSetting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and culture settings from another table without creating any columns.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its dataset, so settings it does not override keep following the owning dataset. The
            ''' source must belong to a DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which means by culture name, for example
                ' "en-US" against "en-GB".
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
            ''' Deserialization path: the base constructor restores the columns from the serialized
            ''' data, and InitVars then binds the field references to them, since InitClass does not
            ''' run here.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field, which is Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEmailSettingIDColumn() As DataColumn
                Get
                    Return Me.columnqEmailSettingID
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailSubjectColumn() As DataColumn
                Get
                    Return Me.columnEmailSubject
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine1Column() As DataColumn
                Get
                    Return Me.columnEmailLine1
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine2Column() As DataColumn
                Get
                    Return Me.columnEmailLine2
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine3Column() As DataColumn
                Get
                    Return Me.columnEmailLine3
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine4Column() As DataColumn
                Get
                    Return Me.columnEmailLine4
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailLine5Column() As DataColumn
                Get
                    Return Me.columnEmailLine5
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailFilePathColumn() As DataColumn
                Get
                    Return Me.columnEmailFilePath
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailUserColumn() As DataColumn
                Get
                    Return Me.columnEmailUser
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPasswordColumn() As DataColumn
                Get
                    Return Me.columnEmailPassword
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailAddressColumn() As DataColumn
                Get
                    Return Me.columnEmailAddress
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailPortColumn() As DataColumn
                Get
                    Return Me.columnEmailPort
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailHostColumn() As DataColumn
                Get
                    Return Me.columnEmailHost
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttachmentPasswordColumn() As DataColumn
                Get
                    Return Me.columnAttachmentPassword
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailCcColumn() As DataColumn
                Get
                    Return Me.columnEmailCc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. The value is the
            ''' plain row count and includes rows marked deleted but not yet accepted.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the row collection directly, so an index outside 0 to Count-1 throws from
            ''' Rows. The cast relies on NewRowFromBuilder producing typed rows.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailSettingRow
                Get
                    Return CType(Me.Rows(index),_EmailSettingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, whose handlers are of type
            ''' _EmailSettingRowChangeEventHandler.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowChanging As _EmailSettingRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowChanged As _EmailSettingRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowDeleting As _EmailSettingRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _EmailSettingRowDeleted As _EmailSettingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing row, which should come from this table's New_EmailSettingRow;
            ''' Rows.Add rejects a row that already belongs to another table.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_EmailSettingRow(ByVal row As _EmailSettingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. The array order must match the column
            ''' order set in InitClass, because ItemArray assigns values by position: the twelfth
            ''' value, EmailPort, lands in the Integer column.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_EmailSettingRow(ByVal qEmailSettingID As String, ByVal EmailSubject As String, ByVal EmailLine1 As String, ByVal EmailLine2 As String, ByVal EmailLine3 As String, ByVal EmailLine4 As String, ByVal EmailLine5 As String, ByVal EmailFilePath As String, ByVal EmailUser As String, ByVal EmailPassword As String, ByVal EmailAddress As String, ByVal EmailPort As Integer, ByVal EmailHost As String, ByVal AttachmentPassword As String, ByVal EmailCc As String) As _EmailSettingRow
                Dim row_EmailSettingRow As _EmailSettingRow = CType(Me.NewRow,_EmailSettingRow)
                Dim columnValuesArray() As Object = New Object() {qEmailSettingID, EmailSubject, EmailLine1, EmailLine2, EmailLine3, EmailLine4, EmailLine5, EmailFilePath, EmailUser, EmailPassword, EmailAddress, EmailPort, EmailHost, AttachmentPassword, EmailCc}
                ' Assigning ItemArray checks each value against its column. A string longer than
                ' that column's MaxLength, such as a 600-character EmailSubject against its limit
                ' of 500, throws before the row is added.
                row_EmailSettingRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key, so a second row with an existing
                ' qEmailSettingID raises a constraint exception.
                Me.Rows.Add(row_EmailSettingRow)
                Return row_EmailSettingRow
            End Function
            
            ''' <summary>
            ''' Works because InitClass makes qEmailSettingID the primary key; returns Nothing when
            ''' no row has the given ID.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEmailSettingID(ByVal qEmailSettingID As String) As _EmailSettingRow
                Return CType(Me.Rows.Find(New Object() {qEmailSettingID}),_EmailSettingRow)
            End Function
            
            ''' <summary>
            ''' Clone copies the structure without the rows. The copy's column fields start empty,
            ''' so InitVars rebinds them by name before the clone is returned.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _EmailSettingDataTable = CType(MyBase.Clone,_EmailSettingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone create an instance of this typed class
            ''' rather than a plain DataTable.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _EmailSettingDataTable()
            End Function
            
            ''' <summary>
            ''' Only looks columns up by name and never creates them. A name missing from the
            ''' collection leaves its field Nothing, so these names must match the ones in
            ''' InitClass.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Defines the schema. The order in which columns are added here is the position order
            ''' that ItemArray uses in Add_EmailSettingRow.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEmailSettingID = New DataColumn("qEmailSettingID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEmailSettingID)
                Me.columnEmailSubject = New DataColumn("EmailSubject", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailSubject)
                Me.columnEmailLine1 = New DataColumn("EmailLine1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine1)
                Me.columnEmailLine2 = New DataColumn("EmailLine2", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine2)
                Me.columnEmailLine3 = New DataColumn("EmailLine3", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine3)
                Me.columnEmailLine4 = New DataColumn("EmailLine4", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine4)
                Me.columnEmailLine5 = New DataColumn("EmailLine5", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailLine5)
                Me.columnEmailFilePath = New DataColumn("EmailFilePath", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailFilePath)
                Me.columnEmailUser = New DataColumn("EmailUser", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailUser)
                Me.columnEmailPassword = New DataColumn("EmailPassword", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailPassword)
                Me.columnEmailAddress = New DataColumn("EmailAddress", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailAddress)
                Me.columnEmailPort = New DataColumn("EmailPort", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailPort)
                Me.columnEmailHost = New DataColumn("EmailHost", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailHost)
                Me.columnAttachmentPassword = New DataColumn("AttachmentPassword", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAttachmentPassword)
                Me.columnEmailCc = New DataColumn("EmailCc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailCc)
                ' The final argument makes Constraint1 the primary key on qEmailSettingID, which
                ' Rows.Find in FindByqEmailSettingID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEmailSettingID}, true))
                ' Every one of the fifteen columns is set to reject DBNull, so a row needs a value
                ' in each before it can be added.
                Me.columnqEmailSettingID.AllowDBNull = false
                Me.columnqEmailSettingID.Unique = true
                ' MaxLength caps string length in characters: each body line allows 3000, while
                ' the subject and Cc allow 500 each.
                Me.columnqEmailSettingID.MaxLength = 100
                Me.columnEmailSubject.AllowDBNull = false
                Me.columnEmailSubject.MaxLength = 500
                Me.columnEmailLine1.AllowDBNull = false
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
                ' EmailPort gets no MaxLength, because that limit applies only to string columns.
                Me.columnEmailPort.AllowDBNull = false
                Me.columnEmailHost.AllowDBNull = false
                Me.columnEmailHost.MaxLength = 50
                Me.columnAttachmentPassword.AllowDBNull = false
                Me.columnAttachmentPassword.MaxLength = 100
                Me.columnEmailCc.AllowDBNull = false
                Me.columnEmailCc.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns; it joins the table only after
            ''' Add_EmailSettingRow is called with it.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_EmailSettingRow() As _EmailSettingRow
                Return CType(Me.NewRow,_EmailSettingRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow and while rows are loaded, so every row this table creates is an
            ''' _EmailSettingRow; the casts in Item and New_EmailSettingRow depend on that.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _EmailSettingRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table uses, for example when it creates
            ''' typed row arrays.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_EmailSettingRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
