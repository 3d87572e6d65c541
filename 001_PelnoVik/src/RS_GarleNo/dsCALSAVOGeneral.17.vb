' Two typed ADO.NET tables nested in the dsCALSAVOGeneral DataSet are defined here: one holds
' email settings keyed by a unique string ID, the other holds rows with a stock code, codes, a
' full name, a ticker and key-in fields. InitClass creates the columns and their constraints, and
' InitVars later rebinds the cached column fields by name. InitVars must therefore run whenever
' the table is built from existing columns, as in Clone or deserialization. Rows are made through
' NewRow, which the base DataTable routes to NewRowFromBuilder so they come back typed. Base row
' events are rewrapped as typed events, and GetTypedTableSchema supplies the XML schema used for
' serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_GarleNo
Partial Public Class dsCALSAVOGeneral
    Inherits System.Data.DataSet
    
    Public Partial Class _EmailSettingDataTable
        Inherits System.Data.TypedTableBase(Of _EmailSettingRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailCcColumn() As System.Data.DataColumn
            Get
                ' Returns the cached column field, which is Nothing until InitClass or InitVars
                ' has assigned it.
                Return Me.columnEmailCc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted but not yet accepted, because Delete
                ' leaves them in the collection until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _EmailSettingRow
            Get
                ' The cast always succeeds because NewRowFromBuilder makes every row of this table
                ' an _EmailSettingRow; an index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),_EmailSettingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four typed events are raised from the On... overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailSettingRowChanging As _EmailSettingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailSettingRowChanged As _EmailSettingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailSettingRowDeleting As _EmailSettingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _EmailSettingRowDeleted As _EmailSettingRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_EmailSettingRow(ByVal row As _EmailSettingRow)
            ' Rows.Add checks constraints at this point, so a duplicate qEmailSettingID raises
            ' ConstraintException and a row that belongs to another table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_EmailSettingRow(ByVal qEmailSettingID As String, ByVal EmailSubject As String, ByVal EmailLine1 As String, ByVal EmailLine2 As String, ByVal EmailLine3 As String, ByVal EmailLine4 As String, ByVal EmailLine5 As String, ByVal EmailFilePath As String, ByVal EmailUser As String, ByVal EmailPassword As String, ByVal EmailAddress As String, ByVal EmailPort As Integer, ByVal EmailHost As String, ByVal AttachmentPassword As String, ByVal EmailCc As String) As _EmailSettingRow
            ' NewRow gives a detached row of the typed class; it only joins the table at Rows.Add
            ' below.
            Dim rows0 As _EmailSettingRow = CType(Me.NewRow,_EmailSettingRow)
            ' ItemArray assigns by position, so this order must match the column order built in
            ' InitClass: qEmailSettingID at index 0, EmailPort at index 11 and EmailCc last at
            ' index 14.
            Dim columnValuesArray() As Object = New Object() {qEmailSettingID, EmailSubject, EmailLine1, EmailLine2, EmailLine3, EmailLine4, EmailLine5, EmailFilePath, EmailUser, EmailPassword, EmailAddress, EmailPort, EmailHost, AttachmentPassword, EmailCc}
            ' Setting a string longer than its column's MaxLength throws here, before the row is
            ' added; for example, a 16-character qEmailSettingID exceeds the limit of 15.
            rows0.ItemArray = columnValuesArray
            ' Every column disallows DBNull, so passing DBNull.Value for any argument makes the
            ' add fail.
            Me.Rows.Add(rows0)
            Return rows0
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEmailSettingID(ByVal qEmailSettingID As String) As _EmailSettingRow
            ' Rows.Find searches the primary key set up by Constraint1 in InitClass and returns
            ' Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {qEmailSettingID}),_EmailSettingRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a fresh table obtained through CreateInstance.
            Dim cln As _EmailSettingDataTable = CType(MyBase.Clone(), _EmailSettingDataTable)
            ' InitVars rebinds the column fields to the clone's own Columns collection, so the
            ' typed accessors on the clone refer to its columns.
            cln.InitVars
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table, so clones keep the
            ' typed class.
            Return New _EmailSettingDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and returns Nothing if the name is absent, so these
            ' names must stay identical to the ones used in InitClass.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions that
            ' Add_EmailSettingRow depends on.
            Me.columnqEmailSettingID = New System.Data.DataColumn("qEmailSettingID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEmailSettingID)
            Me.columnEmailSubject = New System.Data.DataColumn("EmailSubject", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSubject)
            Me.columnEmailLine1 = New System.Data.DataColumn("EmailLine1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailLine1)
            Me.columnEmailLine2 = New System.Data.DataColumn("EmailLine2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailLine2)
            Me.columnEmailLine3 = New System.Data.DataColumn("EmailLine3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailLine3)
            Me.columnEmailLine4 = New System.Data.DataColumn("EmailLine4", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailLine4)
            Me.columnEmailLine5 = New System.Data.DataColumn("EmailLine5", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailLine5)
            Me.columnEmailFilePath = New System.Data.DataColumn("EmailFilePath", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailFilePath)
            Me.columnEmailUser = New System.Data.DataColumn("EmailUser", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailUser)
            Me.columnEmailPassword = New System.Data.DataColumn("EmailPassword", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailPassword)
            Me.columnEmailAddress = New System.Data.DataColumn("EmailAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAddress)
            ' EmailPort is the only Integer column; every other column is a string.
            Me.columnEmailPort = New System.Data.DataColumn("EmailPort", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailPort)
            Me.columnEmailHost = New System.Data.DataColumn("EmailHost", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailHost)
            Me.columnAttachmentPassword = New System.Data.DataColumn("AttachmentPassword", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentPassword)
            Me.columnEmailCc = New System.Data.DataColumn("EmailCc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailCc)
            ' The True argument makes this unique constraint the primary key, which
            ' FindByqEmailSettingID relies on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEmailSettingID}, true))
            Me.columnqEmailSettingID.AllowDBNull = false
            ' Setting Unique on the same column that Constraint1 already covers leaves the single
            ' key in place and does not create a second rule.
            Me.columnqEmailSettingID.Unique = true
            ' Lengths are counted in characters; a value of exactly 15 characters is accepted and
            ' a 16-character one is rejected.
            Me.columnqEmailSettingID.MaxLength = 15
            Me.columnEmailSubject.AllowDBNull = false
            Me.columnEmailSubject.MaxLength = 100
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
            ' EmailPort gets no MaxLength because that limit only applies to string columns.
            Me.columnEmailPort.AllowDBNull = false
            Me.columnEmailHost.AllowDBNull = false
            Me.columnEmailHost.MaxLength = 50
            Me.columnAttachmentPassword.AllowDBNull = false
            Me.columnAttachmentPassword.MaxLength = 100
            Me.columnEmailCc.AllowDBNull = false
            Me.columnEmailCc.MaxLength = 500
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_EmailSettingRow() As _EmailSettingRow
            ' The returned row is detached, and each column has to be given a value before it is
            ' added, since all of them disallow DBNull.
            Return CType(Me.NewRow,_EmailSettingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow calls this, which is why every row in the table is an
            ' _EmailSettingRow.
            Return New _EmailSettingRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to expect when it builds arrays of rows.
            Return GetType(_EmailSettingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged handlers fire before the typed
            ' event.
            MyBase.OnRowChanged(e)
            ' Checking for subscribers first avoids building the typed event object when nobody is
            ' listening.
            If (Not (Me._EmailSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent _EmailSettingRowChanged(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed, with the same base-first order as OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me._EmailSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent _EmailSettingRowChanging(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted; the row is still passed on, now in the
            ' Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me._EmailSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent _EmailSettingRowDeleted(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, with the same subscriber check as the other
            ' handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me._EmailSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent _EmailSettingRowDeleting(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_EmailSettingRow(ByVal row As _EmailSettingRow)
            ' Rows.Remove takes the row out of the collection rather than marking it Deleted, so
            ' the change is not kept as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type holds a sequence of two wildcard elements and two fixed
            ' attributes that name the dataset namespace and this table's type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard admits any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' holds the table data.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_EmailSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' xs is only changed at the Add call at the end, and only when no matching schema was
            ' found during the comparison below.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each one is
            ' serialized and compared byte by byte with dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once to s1, while s2 is reused for each candidate
                    ' schema.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes before the next one
                        ' is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check rejects most candidates cheaply before any bytes are
                        ' compared.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' All the work is done in the loop condition: it reads one byte from
                            ' each stream per pass and stops at the end of s1 or at the first
                            ' differing pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema again.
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
            ' Runs when no schema exists for the namespace or none compared equal, so the dataset
            ' schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfDataTable
        Inherits System.Data.TypedTableBase(Of aaDORDAVIOMngExtMapCashCPPdfRow)
        
        ''' <summary>
        ''' These fields cache the table's columns and are exposed through the matching ...Column
        ''' properties.
        ''' </summary>
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnqExtMgrCPCode As System.Data.DataColumn
        
        Private columnqCPCode As System.Data.DataColumn
        
        Private columnFullCPName As System.Data.DataColumn
        
        Private columnBBGTicker As System.Data.DataColumn
        
        Private columnKeyInDate As System.Data.DataColumn
        
        Private columnKeyInBy As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass so that the columns are created on a table
            ' that already has its final name.
            MyBase.New
            Me.TableName = "aaDORDAVIOMngExtMapCashCPPdf"
            ' BeginInit and EndInit surround the column setup so the table completes its
            ' initialization once, after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' This constructor copies table-level settings only and adds no columns.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the source table differs from its DataSet, so
            ' otherwise the new table keeps taking the DataSet's value; table.DataSet must not be
            ' Nothing.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name; for example, a table set to fr-FR inside a
            ' DataSet set to en-US gets fr-FR copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            MyBase.New(info, context)
            ' InitVars then rebinds the cached fields to the restored columns, since InitClass
            ' does not run on this path.
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                ' Like the other column accessors, this returns the field cached by InitClass or
                ' InitVars and is Nothing before either has run.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qExtMgrCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqExtMgrCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullCPNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnFullCPName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BBGTickerColumn() As System.Data.DataColumn
            Get
                Return Me.columnBBGTicker
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted that have not yet been accepted, as in the email
                ' settings table.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngExtMapCashCPPdfRow
            Get
                ' The cast relies on every row of this table being an
                ' aaDORDAVIOMngExtMapCashCPPdfRow; an out-of-range index throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),aaDORDAVIOMngExtMapCashCPPdfRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
