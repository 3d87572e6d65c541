' Part of a strongly typed DataSet: it finishes the spGenAdHocMJ table with its deleting-event
' relay, a row-removal helper and its XML schema provider, and then defines the
' aaDORDAVIOBankAccountCalsavoSql table in full. For that table, the public constructor calls
' InitClass to build the columns and constraints. The clone and deserialization paths instead call
' InitVars, which rebinds the cached column fields by name. The typed row class reaches callers
' through NewRow, which calls the NewRowFromBuilder override. Each row event override runs the
' base handler first and then raises the matching typed event, but only when a handler is
' attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spGenAdHocMJDataTable
            Inherits TypedTableBase(Of spGenAdHocMJRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so that the untyped RowDeleting event fires before the
                ' typed one.
                MyBase.OnRowDeleting(e)
                ' The event's backing field is Nothing until a handler subscribes, so no wrapper
                ' object is built when nobody listens.
                If (Not (Me.spGenAdHocMJRowDeletingEvent) Is Nothing) Then
                    ' The cast to spGenAdHocMJRow succeeds because rows in this table are of the
                    ' typed row class.
                    RaiseEvent spGenAdHocMJRowDeleting(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so an
                ' adapter will not send a delete for it later.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The type is built in full before xs is inspected, so both the early return and
                ' the final return give back the same shape.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema section be
                ' absent or repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required (MinOccurs 1) and has no explicit MaxOccurs.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the dataset's namespace, so a consumer can tell
                ' which typed dataset produced the XML.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must match the class name, because consumers use it to map the XML
                ' back to this table type.
                attribute2.FixedValue = "spGenAdHocMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Schemas already in xs under the dataset's target namespace are compared before
                ' anything is added, so repeated calls do not register duplicates.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' The dataset schema is serialized once into s1; s2 is reused for each
                    ' candidate schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes so that lengths
                            ' compare correctly. For example, a 10-byte leftover followed by an
                            ' 8-byte write would otherwise report 10.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' When the byte lengths differ, the candidate is skipped without a
                            ' byte scan. For example, 4096 against 4100 bytes goes straight to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty. Each test reads one byte from each
                                ' stream, and the loop stops at the end of s1 or at the first pair
                                ' of unequal bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match: the namespace
                                ' counts as already registered and the type is returned without
                                ' changing xs.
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
                ' Reached when xs has no schema for the namespace or no candidate matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBankAccountCalsavoSqlDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn so that the typed accessors avoid a name lookup.
            ''' InitClass or InitVars assigns them, and each holds Nothing until one of those runs.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnBankAccName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnDedicatedBank As DataColumn
            
            Private columnDefaultedBankLoc As DataColumn
            
            Private columnDefaultedBankFor As DataColumn
            
            Private columnDefaultedBankDist As DataColumn
            
            Private columnBankFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before BeginInit and InitClass, so the columns and the
                ' constraint are created on a table that already has its final name.
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountCalsavoSql"
                ' BeginInit and EndInit bracket InitClass so that the column and constraint setup
                ' is applied as one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only naming and formatting settings from another table, not its columns or
            ''' rows. table.DataSet must not be Nothing, because each comparison reads it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value; otherwise this table keeps its inherited default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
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
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only needs to rebind the fields and must not create columns again.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached field, so it reflects whatever InitClass or
            ''' InitVars last assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Returns the live row count, which includes rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoSqlRow
                Get
                    ' An index outside 0 to Count minus 1 fails inside the Rows indexer, and no
                    ' cast is attempted.
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoSqlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror DataTable's row events with typed arguments. They are
            ''' raised from the overrides below, but only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanging As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanged As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleting As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleted As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The row should come from NewaaDORDAVIOBankAccountCalsavoSqlRow on this table,
                ' because Rows.Add rejects rows created by another table or already added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The parameter order follows the column
            ''' order set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                Dim rowaaDORDAVIOBankAccountCalsavoSqlRow As aaDORDAVIOBankAccountCalsavoSqlRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The array order must match the order in which columns were added in InitClass,
                ' because ItemArray assigns values by position. Swapping two Short arguments would
                ' silently store them in each other's columns.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy}
                ' ItemArray checks each value against the column type and MaxLength. For example,
                ' a qCurrencyCode of "ABCD" (4 characters against a limit of 3) is rejected before
                ' the row is added.
                rowaaDORDAVIOBankAccountCalsavoSqlRow.ItemArray = columnValuesArray
                ' Adding a second row whose qBankAccNo equals an existing one breaks Constraint1,
                ' so the add fails with a constraint exception.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoSqlRow)
                Return rowaaDORDAVIOBankAccountCalsavoSqlRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                ' Find searches on the primary key, which is qBankAccNo through Constraint1. It
                ' returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and it creates the new table
                ' through CreateInstance, so the cast to this type holds.
                Dim cln As aaDORDAVIOBankAccountCalsavoSqlDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoSqlDataTable)
                ' Rebinds the clone's fields to the columns it actually holds, so its typed
                ' accessors never point at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone and Copy produce this typed table instead of
                ' a plain DataTable.
                Return New aaDORDAVIOBankAccountCalsavoSqlDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name absent from the collection leaves the
                ' field as Nothing instead of raising an error.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankAccName = MyBase.Columns("BankAccName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDedicatedBank = MyBase.Columns("DedicatedBank")
                Me.columnDefaultedBankLoc = MyBase.Columns("DefaultedBankLoc")
                Me.columnDefaultedBankFor = MyBase.Columns("DefaultedBankFor")
                Me.columnDefaultedBankDist = MyBase.Columns("DefaultedBankDist")
                Me.columnBankFlag = MyBase.Columns("BankFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's position, and therefore
                ' the meaning of every ItemArray index used elsewhere.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankAccName = New DataColumn("BankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDedicatedBank = New DataColumn("DedicatedBank", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDedicatedBank)
                Me.columnDefaultedBankLoc = New DataColumn("DefaultedBankLoc", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankLoc)
                Me.columnDefaultedBankFor = New DataColumn("DefaultedBankFor", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankFor)
                Me.columnDefaultedBankDist = New DataColumn("DefaultedBankDist", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankDist)
                Me.columnBankFlag = New DataColumn("BankFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this unique constraint the primary key, which
                ' FindByqBankAccNo and Rows.Find rely on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo}, true))
                ' Every column rejects DBNull, so a new row needs a value for each column before
                ' it can be added.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' MaxLength applies only to the String columns. The Short and Date columns have no
                ' length limit set.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankAccName.AllowDBNull = false
                Me.columnBankAccName.MaxLength = 150
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 6
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnDedicatedBank.AllowDBNull = false
                Me.columnDefaultedBankLoc.AllowDBNull = false
                Me.columnDefaultedBankFor.AllowDBNull = false
                Me.columnDefaultedBankDist.AllowDBNull = false
                Me.columnBankFlag.AllowDBNull = false
                ' BankFlag holds at most one character.
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountCalsavoSqlRow() As aaDORDAVIOBankAccountCalsavoSqlRow
                ' NewRow only creates a detached row carrying column defaults; the caller must set
                ' every column and then add the row.
                Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes NewRow, and rows produced by the base table, come
                ' out as the typed row class.
                Return New aaDORDAVIOBankAccountCalsavoSqlRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates typed row arrays, for example from
                ' Select.
                Return GetType(aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first so that untyped listeners see the change before typed
                ' listeners.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanged(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before the change is committed. An exception thrown from a typed handler
                ' propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanging(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
