' Holds two nested typed table classes of the dsCALSAVOTran dataset: an address table keyed by the
' pair qFundCode and Principal, and an investment criteria table. In the address table, InitClass
' builds every column and the key constraint, and InitVars later points the cached column fields
' at whatever columns the table already holds. New rows come from NewRow, which runs
' NewRowFromBuilder, so every row is the typed row class. The add methods put rows in,
' FindByqFundCodePrincipal looks them up by key, and the OnRow overrides pass each change on to
' typed events. GetTypedTableSchema adds the dataset's schema to a schema set unless a
' byte-identical schema is already there. The investment criteria table is built by one of three
' constructors, for a new table, a copy of another table's settings, or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOAddressCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOAddressCalsavoRow)
            
            ''' <summary>
            ''' These four typed events are raised only by the OnRowChanging, OnRowChanged,
            ''' OnRowDeleting and OnRowDeleted overrides below, always after the base DataTable
            ''' event of the same kind and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAddressCalsavoRowChanging As aaDORDAVIOAddressCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAddressCalsavoRowChanged As aaDORDAVIOAddressCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAddressCalsavoRowDeleting As aaDORDAVIOAddressCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAddressCalsavoRowDeleted As aaDORDAVIOAddressCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOAddressCalsavoRow(ByVal row As aaDORDAVIOAddressCalsavoRow)
                ' Adding is when the table checks its rules: a row whose key pair already exists
                ' throws ConstraintException, and a row that still has DBNull in any column throws
                ' NoNullAllowedException, because no column allows nulls and none has a default.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOAddressCalsavoRow(ByVal parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1 As aaDORDAVIOFundCalsavoRow, ByVal Principal As String, ByVal ContactPerson As String, ByVal Address As String, ByVal PostCode As String, ByVal Country As String, ByVal State As String, ByVal City As String, ByVal MailingAddress As String, ByVal MailingPostCode As String, ByVal MailingCountry As String, ByVal MailingState As String, ByVal MailingCity As String, ByVal Email As String, ByVal Website As String, ByVal Tel As String, ByVal Fax As String, ByVal IC As String, ByVal KWSPCode As String, ByVal HiddenName1 As String, ByVal HiddenName2 As String, ByVal HiddenAdd1 As String, ByVal HiddenAdd2 As String, ByVal HiddenAdd3 As String) As aaDORDAVIOAddressCalsavoRow
                Dim rowaaDORDAVIOAddressCalsavoRow As aaDORDAVIOAddressCalsavoRow = CType(Me.NewRow,aaDORDAVIOAddressCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Principal, ContactPerson, Address, PostCode, Country, State, City, MailingAddress, MailingPostCode, MailingCountry, MailingState, MailingCity, Email, Website, Tel, Fax, IC, KWSPCode, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3}
                ' With no parent, entry 0 stays Nothing; ItemArray skips Nothing entries, so
                ' qFundCode keeps DBNull and the Rows.Add below throws. A Nothing string argument
                ' fails the same way. With a parent whose first column holds "F001", entry 0
                ' becomes "F001".
                If (Not (parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1) Is Nothing) Then
                    columnValuesArray(0) = parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1(0)
                End If
                ' Setting ItemArray on the still detached row already checks MaxLength: a
                ' three-character Country throws ArgumentException here, before the key and null
                ' checks that Rows.Add makes on the next line.
                rowaaDORDAVIOAddressCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOAddressCalsavoRow)
                ' The row is returned already attached, so callers can keep editing it and each
                ' edit raises the row change events.
                Return rowaaDORDAVIOAddressCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodePrincipal(ByVal qFundCode As String, ByVal Principal As String) As aaDORDAVIOAddressCalsavoRow
                ' Find searches the primary key set up by the constraint in InitClass, so the
                ' values must come in key order, fund code first. It returns Nothing when no row
                ' matches, and the match follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFundCode, Principal}),aaDORDAVIOAddressCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone copies the schema but not the rows, and it builds the new table
                ' through CreateInstance, which is what lets this cast succeed. InitVars then
                ' points the clone's column fields at the clone's own Columns collection, so its
                ' typed accessors don't read columns of this table.
                Dim cln As aaDORDAVIOAddressCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOAddressCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class here, not a plain DataTable, keeps the cast in Clone
                ' valid.
                Return New aaDORDAVIOAddressCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so these names must stay the same as those given
                ' in InitClass. The string indexer returns Nothing for a missing name, which would
                ' leave that field Nothing and break the typed accessors that use it without any
                ' error here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnPrincipal = MyBase.Columns("Principal")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnPostCode = MyBase.Columns("PostCode")
                Me.columnCountry = MyBase.Columns("Country")
                Me.columnState = MyBase.Columns("State")
                Me.columnCity = MyBase.Columns("City")
                Me.columnMailingAddress = MyBase.Columns("MailingAddress")
                Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
                Me.columnMailingCountry = MyBase.Columns("MailingCountry")
                Me.columnMailingState = MyBase.Columns("MailingState")
                Me.columnMailingCity = MyBase.Columns("MailingCity")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnWebsite = MyBase.Columns("Website")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnFax = MyBase.Columns("Fax")
                Me.columnIC = MyBase.Columns("IC")
                Me.columnKWSPCode = MyBase.Columns("KWSPCode")
                Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
                Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
                Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
                Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
                Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ordinal, which the
                ' ItemArray in AddaaDORDAVIOAddressCalsavoRow and the parent's column 0 lookup
                ' both depend on. Every column holds String.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnPrincipal = New System.Data.DataColumn("Principal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipal)
                Me.columnContactPerson = New System.Data.DataColumn("ContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                Me.columnAddress = New System.Data.DataColumn("Address", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnPostCode = New System.Data.DataColumn("PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPostCode)
                Me.columnCountry = New System.Data.DataColumn("Country", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountry)
                Me.columnState = New System.Data.DataColumn("State", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnState)
                Me.columnCity = New System.Data.DataColumn("City", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCity)
                Me.columnMailingAddress = New System.Data.DataColumn("MailingAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingAddress)
                Me.columnMailingPostCode = New System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingPostCode)
                Me.columnMailingCountry = New System.Data.DataColumn("MailingCountry", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingCountry)
                Me.columnMailingState = New System.Data.DataColumn("MailingState", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingState)
                Me.columnMailingCity = New System.Data.DataColumn("MailingCity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingCity)
                Me.columnEmail = New System.Data.DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnWebsite = New System.Data.DataColumn("Website", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWebsite)
                Me.columnTel = New System.Data.DataColumn("Tel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnFax = New System.Data.DataColumn("Fax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFax)
                Me.columnIC = New System.Data.DataColumn("IC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIC)
                Me.columnKWSPCode = New System.Data.DataColumn("KWSPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKWSPCode)
                Me.columnHiddenName1 = New System.Data.DataColumn("HiddenName1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHiddenName1)
                Me.columnHiddenName2 = New System.Data.DataColumn("HiddenName2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHiddenName2)
                Me.columnHiddenAdd1 = New System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHiddenAdd1)
                Me.columnHiddenAdd2 = New System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHiddenAdd2)
                Me.columnHiddenAdd3 = New System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHiddenAdd3)
                ' Passing true makes this unique constraint the table's primary key, which
                ' Rows.Find in FindByqFundCodePrincipal needs. Rows ("F1","P1") and ("F1","P2")
                ' can both exist, but adding a second ("F1","P1") throws ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode, Me.columnPrincipal}, true))
                ' Every column is set to disallow DBNull and none gets a default, so a new row
                ' must have every field filled before it is added. MaxLength counts characters:
                ' Country and MailingCountry take at most 2, and the key columns at most 15.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnPrincipal.AllowDBNull = false
                Me.columnPrincipal.MaxLength = 15
                Me.columnContactPerson.AllowDBNull = false
                Me.columnContactPerson.MaxLength = 350
                Me.columnAddress.AllowDBNull = false
                Me.columnAddress.MaxLength = 350
                Me.columnPostCode.AllowDBNull = false
                Me.columnPostCode.MaxLength = 16
                Me.columnCountry.AllowDBNull = false
                Me.columnCountry.MaxLength = 2
                Me.columnState.AllowDBNull = false
                Me.columnState.MaxLength = 200
                Me.columnCity.AllowDBNull = false
                Me.columnCity.MaxLength = 200
                Me.columnMailingAddress.AllowDBNull = false
                Me.columnMailingAddress.MaxLength = 350
                Me.columnMailingPostCode.AllowDBNull = false
                Me.columnMailingPostCode.MaxLength = 16
                Me.columnMailingCountry.AllowDBNull = false
                Me.columnMailingCountry.MaxLength = 2
                Me.columnMailingState.AllowDBNull = false
                Me.columnMailingState.MaxLength = 200
                Me.columnMailingCity.AllowDBNull = false
                Me.columnMailingCity.MaxLength = 200
                Me.columnEmail.AllowDBNull = false
                Me.columnEmail.MaxLength = 128
                Me.columnWebsite.AllowDBNull = false
                Me.columnWebsite.MaxLength = 128
                Me.columnTel.AllowDBNull = false
                Me.columnTel.MaxLength = 150
                Me.columnFax.AllowDBNull = false
                Me.columnFax.MaxLength = 150
                Me.columnIC.AllowDBNull = false
                Me.columnIC.MaxLength = 15
                Me.columnKWSPCode.AllowDBNull = false
                Me.columnKWSPCode.MaxLength = 50
                Me.columnHiddenName1.AllowDBNull = false
                Me.columnHiddenName1.MaxLength = 50
                Me.columnHiddenName2.AllowDBNull = false
                Me.columnHiddenName2.MaxLength = 50
                Me.columnHiddenAdd1.AllowDBNull = false
                Me.columnHiddenAdd1.MaxLength = 150
                Me.columnHiddenAdd2.AllowDBNull = false
                Me.columnHiddenAdd2.MaxLength = 150
                Me.columnHiddenAdd3.AllowDBNull = false
                Me.columnHiddenAdd3.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOAddressCalsavoRow() As aaDORDAVIOAddressCalsavoRow
                ' The row is detached until it is passed to AddaaDORDAVIOAddressCalsavoRow. Until then, the
                ' key and null rules are not checked against the table.
                Return CType(Me.NewRow,aaDORDAVIOAddressCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This makes NewRow return the typed row class. The casts in AddaaDORDAVIOAddressCalsavoRow
                ' and NewaaDORDAVIOAddressCalsavoRow depend on it.
                Return New aaDORDAVIOAddressCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Returning the typed row class lets the base table build arrays of that type when
                ' it returns several rows at once.
                Return GetType(aaDORDAVIOAddressCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Calling the base first means plain RowChanged subscribers run before the typed
                ' event. Testing the backing delegate skips building the event arguments when
                ' nobody listens, and the cast holds because NewRowFromBuilder only ever makes
                ' typed rows.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOAddressCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAddressCalsavoRowChanged(Me, New aaDORDAVIOAddressCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAddressCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied, so an exception thrown by a
                ' handler of the typed event stops the edit or add and reaches the caller.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOAddressCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAddressCalsavoRowChanging(Me, New aaDORDAVIOAddressCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAddressCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' After a delete, the row's current values are gone, so handlers must read the
                ' Original version of any column; a plain field read on e.Row throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOAddressCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAddressCalsavoRowDeleted(Me, New aaDORDAVIOAddressCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAddressCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, so this is the last
                ' point where a handler can read its current fields.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOAddressCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAddressCalsavoRowDeleting(Me, New aaDORDAVIOAddressCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAddressCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOAddressCalsavoRow(ByVal row As aaDORDAVIOAddressCalsavoRow)
                ' Rows.Remove deletes the row and drops it from the table at once, so no deletion
                ' stays pending; use the row's Delete method when the deletion must still show in
                ' GetChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type made of two lax wildcards, any number of elements from the
                ' XML Schema namespace followed by at least one element from the diffgram
                ' namespace. It also adds two fixed attributes giving the dataset namespace and
                ' the table type name.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance is only used to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' For XmlSchemaAny, a MaxOccurs of Decimal.MaxValue stands for unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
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
                attribute2.FixedValue = "aaDORDAVIOAddressCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already has schemas for the same target namespace are they
                ' compared with this dataset's schema. If none compares equal, the code falls
                ' through to xs.Add, so repeated calls with one set don't add the same schema
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset's schema is written to s1 once, and every candidate in the
                        ' set is compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps bytes from the last candidate
                            ' from staying in the stream and skewing the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths are skipped without a byte
                            ' compare.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops
                                ' either at the end of s1 or at the first pair of bytes that
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match; the type is returned
                                ' and the set is left as it was.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is missing from the set or no stored schema compared
                ' equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            
            ''' <summary>
            ''' These cached column fields back the Column properties, so any code that reads them
            ''' needs the fields set first, by InitClass in the public constructor or by InitVars
            ''' after deserialization.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnInvestmentMandate As System.Data.DataColumn
            
            Private columnInvestmentAmount As System.Data.DataColumn
            
            Private columnCashInvestment As System.Data.DataColumn
            
            Private columnBondInvestment As System.Data.DataColumn
            
            Private columnStockInvestment As System.Data.DataColumn
            
            Private columnUnitTrustInvestment As System.Data.DataColumn
            
            Private columnForeignSecInvestment As System.Data.DataColumn
            
            Private columnEthicalFundInvestment As System.Data.DataColumn
            
            Private columnSyariahStockInvestment As System.Data.DataColumn
            
            Private columnIPOInvestment As System.Data.DataColumn
            
            Private columnOthersInvestment As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built; BeginInit and EndInit put
                ' the table in initialization mode while InitClass adds them.
                Me.TableName = "aaDORDAVIOAmlaInvestmentCriteriaCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Only table-level settings are copied here, not columns or rows. The source table
                ' must belong to a DataSet, or the comparisons below throw NullReferenceException.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the source dataset's, so a setting
                ' the source inherits from its dataset is not pinned on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name: a source table with "ms-MY" in a dataset
                ' with "en-US" gets its Locale copied, while equal names leave it unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison to the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds schema and data from the serialized stream without
                ' running InitClass, so InitVars must follow to bind the cached column fields to
                ' the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    ' Each Column property returns the cached field as it stands, so it gives
                    ' Nothing if the field was never bound.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvestmentMandateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInvestmentMandate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvestmentAmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInvestmentAmount
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
