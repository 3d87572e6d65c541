' Defines part of a typed ADO.NET data set: an XML schema provider for one table, and a full typed
' table holding sixteen string columns of client and bank details. A new table builds its columns
' in InitClass, keeps each one in a field, and then sets length limits and read-only flags. Copies
' made by Clone or by deserialization instead look the columns up again by name through InitVars.
' Rows come from NewRow, which reaches NewRowFromBuilder to produce the typed row, and are added
' either as prepared rows or from sixteen positional values. Row notifications from the base table
' are raised again as typed events that carry the typed row and its action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Describes this table to XML serialization and registers the data set's schema in the
            ''' given set at most once. It returns a complex type whose content is open: a loose
            ''' sequence of XML Schema elements followed by one diffgram element. Two fixed
            ''' attributes name the data set namespace and the table type. Before adding the data
            ''' set schema to xs, it looks for a schema under the same target namespace that
            ''' serializes to exactly the same bytes. If it finds one, it returns early so the same
            ''' schema is not added twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set instance is created only to read its namespace and its
                ' serializable schema, so no caller state is involved.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue lets the inline schema part
                ' appear any number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only where a matching declaration is
                ' known and lets the rest through.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs stays at its default of 1, so exactly one diffgram element is expected
                ' after the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute is fixed to the data set namespace, so any instance must carry
                ' that exact value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader tell which typed table the serialized
                ' content belongs to.
                attribute2.FixedValue = "SELDALIX_MstClient2DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds something under this
                ' target namespace. Otherwise the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once into s1, and each candidate is then
                        ' compared against that serialized form.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write makes sure a longer earlier
                            ' candidate leaves no trailing bytes behind for a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter. For example, a
                            ' 900-byte candidate is skipped without reading any bytes when s1
                            ' holds 1000.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first pair that differs or when s1 runs out. The loop body
                                ' is empty because all the work happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the existing
                                ' schema is kept and the type is returned without calling xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The schema is added when the namespace was absent, or when no schema under it
                ' matched byte for byte. In that second case it sits next to the schemas already
                ' registered for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClntFBankDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClntFBankRow)
            
            ''' <summary>
            ''' Each column field is assigned by InitClass for a newly built table, or by InitVars
            ''' after Clone or deserialization. The Column properties below return these fields
            ''' without further lookup.
            ''' </summary>
            Private columnclient_code As Global.System.Data.DataColumn
            
            Private columnclient_name As Global.System.Data.DataColumn
            
            Private columncurrency As Global.System.Data.DataColumn
            
            Private columnbank_code As Global.System.Data.DataColumn
            
            Private columnbank_subcode As Global.System.Data.DataColumn
            
            Private columnbank_name As Global.System.Data.DataColumn
            
            Private columnbank_acc As Global.System.Data.DataColumn
            
            Private columnbank_addr1 As Global.System.Data.DataColumn
            
            Private columnbank_addr2 As Global.System.Data.DataColumn
            
            Private columnbank_addr3 As Global.System.Data.DataColumn
            
            Private columnbank_addr4 As Global.System.Data.DataColumn
            
            Private columnbank_addr5 As Global.System.Data.DataColumn
            
            Private columnint_bank_code As Global.System.Data.DataColumn
            
            Private columnint_bank_name As Global.System.Data.DataColumn
            
            Private columnint_bank_acc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' OP_ip is the last of the sixteen columns, and InitClass adds it last. Positional row
            ''' values must therefore end with it.
            ''' </summary>
            Private columnOP_ip As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Calls BeginInit and EndInit around InitClass so that column setup runs as one
                ' initialization phase of the table.
                MyBase.New
                ' The table name is set before the columns are built, and it is the name the table
                ' carries inside the data set.
                Me.TableName = "SELDALIX_MstClntFBank"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source overrides the data set's
                ' setting. Otherwise this table keeps following its own data set.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two locale objects for
                ' the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with case sensitivity, the namespace is copied only when the source differs
                ' from its data set. Prefix and minimum capacity, by contrast, are copied without
                ' a check.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this step every column field would stay Nothing, and each Column
                ' property would return Nothing after deserialization.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass marks this column as read-only with a length limit of 4000 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_subcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_subcode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property bank_addr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbank_addr5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_nameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property int_bank_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnint_bank_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClntFBankRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstClntFBankRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a row change is committed, after the base table has
            ''' raised its own event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanging As SELDALIX_MstClntFBankRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change is committed, with the row already cast to
            ''' its typed form.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowChanged As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleting As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClntFBankRowDeleted As SELDALIX_MstClntFBankRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClntFBankRow(ByVal row As SELDALIX_MstClntFBankRow)
                ' The row must come from this table's NewRow or NewSELDALIX_MstClntFBankRow.
                ' Rows.Add rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClntFBankRow( _
                        ByVal client_code As String,  _
                        ByVal client_name As String,  _
                        ByVal currency As String,  _
                        ByVal bank_code As String,  _
                        ByVal bank_subcode As String,  _
                        ByVal bank_name As String,  _
                        ByVal bank_acc As String,  _
                        ByVal bank_addr1 As String,  _
                        ByVal bank_addr2 As String,  _
                        ByVal bank_addr3 As String,  _
                        ByVal bank_addr4 As String,  _
                        ByVal bank_addr5 As String,  _
                        ByVal int_bank_code As String,  _
                        ByVal int_bank_name As String,  _
                        ByVal int_bank_acc As String,  _
                        ByVal OP_ip As String) As SELDALIX_MstClntFBankRow
                ' The row comes from NewRow, so it is created detached from this table and has all
                ' sixteen columns before any values are set.
                Dim rowSELDALIX_MstClntFBankRow As SELDALIX_MstClntFBankRow = CType(Me.NewRow,SELDALIX_MstClntFBankRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns by position. For example, element 2 lands in currency
                ' and element 15 lands in OP_ip.
                Dim columnValuesArray() As Object = New Object() {client_code, client_name, currency, bank_code, bank_subcode, bank_name, bank_acc, bank_addr1, bank_addr2, bank_addr3, bank_addr4, bank_addr5, int_bank_code, int_bank_name, int_bank_acc, OP_ip}
                rowSELDALIX_MstClntFBankRow.ItemArray = columnValuesArray
                ' Adding the row is what raises the Changing and Changed events, both with the Add
                ' action.
                Me.Rows.Add(rowSELDALIX_MstClntFBankRow)
                Return rowSELDALIX_MstClntFBankRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SELDALIX_MstClntFBankDataTable = CType(MyBase.Clone,SELDALIX_MstClntFBankDataTable)
                ' After this call the fields point at the clone's columns. Without it, reading or
                ' writing through them would touch the wrong columns, or Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what keeps Clone and similar base operations
                ' producing this type, instead of a plain DataTable.
                Return New SELDALIX_MstClntFBankDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnclient_name = MyBase.Columns("client_name")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columnbank_code = MyBase.Columns("bank_code")
                Me.columnbank_subcode = MyBase.Columns("bank_subcode")
                Me.columnbank_name = MyBase.Columns("bank_name")
                Me.columnbank_acc = MyBase.Columns("bank_acc")
                Me.columnbank_addr1 = MyBase.Columns("bank_addr1")
                Me.columnbank_addr2 = MyBase.Columns("bank_addr2")
                Me.columnbank_addr3 = MyBase.Columns("bank_addr3")
                Me.columnbank_addr4 = MyBase.Columns("bank_addr4")
                Me.columnbank_addr5 = MyBase.Columns("bank_addr5")
                Me.columnint_bank_code = MyBase.Columns("int_bank_code")
                Me.columnint_bank_name = MyBase.Columns("int_bank_name")
                Me.columnint_bank_acc = MyBase.Columns("int_bank_acc")
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column stores String values with no default expression and maps to an XML
                ' element, not an attribute.
                Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnclient_name = New Global.System.Data.DataColumn("client_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_name)
                Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_code)
                Me.columnbank_subcode = New Global.System.Data.DataColumn("bank_subcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_subcode)
                Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_name)
                Me.columnbank_acc = New Global.System.Data.DataColumn("bank_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_acc)
                Me.columnbank_addr1 = New Global.System.Data.DataColumn("bank_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr1)
                Me.columnbank_addr2 = New Global.System.Data.DataColumn("bank_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr2)
                Me.columnbank_addr3 = New Global.System.Data.DataColumn("bank_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr3)
                Me.columnbank_addr4 = New Global.System.Data.DataColumn("bank_addr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr4)
                Me.columnbank_addr5 = New Global.System.Data.DataColumn("bank_addr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbank_addr5)
                Me.columnint_bank_code = New Global.System.Data.DataColumn("int_bank_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_code)
                Me.columnint_bank_name = New Global.System.Data.DataColumn("int_bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_name)
                Me.columnint_bank_acc = New Global.System.Data.DataColumn("int_bank_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnint_bank_acc)
                Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                ' Limits take effect once set. For example, client_code accepts at most 15
                ' characters, and a 16-character code is rejected.
                Me.columnclient_code.MaxLength = 15
                ' ReadOnly columns reject changes made through the row once it is stored in the
                ' table. Only client_code, currency, bank_code, bank_name and bank_acc are left
                ' writable.
                Me.columnclient_name.ReadOnly = true
                Me.columnclient_name.MaxLength = 4000
                Me.columncurrency.MaxLength = 3
                ' bank_code accepts up to 30 characters, while int_bank_code below accepts up to
                ' 50.
                Me.columnbank_code.MaxLength = 30
                Me.columnbank_subcode.ReadOnly = true
                Me.columnbank_subcode.MaxLength = 30
                Me.columnbank_name.MaxLength = 150
                ' The bank account column accepts up to 20 characters, while int_bank_acc accepts
                ' up to 50.
                Me.columnbank_acc.MaxLength = 20
                Me.columnbank_addr1.ReadOnly = true
                ' Each of the five address lines shares the same 40-character limit and is
                ' read-only.
                Me.columnbank_addr1.MaxLength = 40
                Me.columnbank_addr2.ReadOnly = true
                Me.columnbank_addr2.MaxLength = 40
                Me.columnbank_addr3.ReadOnly = true
                Me.columnbank_addr3.MaxLength = 40
                Me.columnbank_addr4.ReadOnly = true
                Me.columnbank_addr4.MaxLength = 40
                Me.columnbank_addr5.ReadOnly = true
                Me.columnbank_addr5.MaxLength = 40
                Me.columnint_bank_code.ReadOnly = true
                Me.columnint_bank_code.MaxLength = 50
                Me.columnint_bank_name.ReadOnly = true
                Me.columnint_bank_name.MaxLength = 150
                Me.columnint_bank_acc.ReadOnly = true
                Me.columnint_bank_acc.MaxLength = 50
                Me.columnOP_ip.ReadOnly = true
                Me.columnOP_ip.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClntFBankRow() As SELDALIX_MstClntFBankRow
                Return CType(Me.NewRow,SELDALIX_MstClntFBankRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New SELDALIX_MstClntFBankRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_MstClntFBankRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking the hidden backing field skips building the event argument object when
                ' nothing is subscribed.
                If (Not (Me.SELDALIX_MstClntFBankRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowChanged(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClntFBankRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowChanging(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Notifies after a row has been deleted. By then the row is marked Deleted, and
                ' its current values are no longer readable through the normal indexer.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstClntFBankRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClntFBankRowDeleted(Me, New SELDALIX_MstClntFBankRowChangeEvent(CType(e.Row,SELDALIX_MstClntFBankRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
