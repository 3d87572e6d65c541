' Declares members of the DsProGenBo DataSet for two typed tables: the second half of the position
' detail table and all of a four-column bank account table. Each table keeps DataColumn fields
' that InitClass or InitVars fill. Typed add, find and remove methods work over these fields and
' the base Rows collection. Each row-event override calls the base handler first and then raises a
' typed event carrying the cast row. GetTypedTableSchema describes a table to XML serialization
' and adds the DataSet schema to the caller's schema set only when an equal copy is not already
' there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Calls the base handler first so untyped RowChanging subscribers run, then raises the
        ''' typed event; a handler that throws here stops the pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The cast assumes every row in this table is a
            ' pLorvoVexPositionMstHstSelectMstNProdDetailRow, which holds as long as rows come
            ' from this table's own row factory.
            RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row is deleted; the base call comes first, so untyped RowDeleted
        ''' subscribers see the deletion before typed subscribers do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before a deletion is applied; a typed handler that throws aborts the delete, the
        ''' same way an untyped one does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove deletes and accepts in one step, so the removed row leaves no
        ''' pending deletion for a later database update; use row.Delete when the deletion must be
        ''' sent on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML schema provider for this table: returns a complex type that allows any XML Schema
        ''' content plus a required diffgram element, and registers the whole DataSet schema in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo instance is built only to read its Namespace and serializable
            ' schema; none of its data is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero or more elements from the XML Schema namespace, processed
            ' laxly, so an inline schema may come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: MinOccurs 1 with MaxOccurs left at its default of one, so exactly
            ' one diffgram block is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values tie the serialized table to the DataSet namespace and to this
            ' table type name, so a reader can rebuild the right typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMstNProdDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adding a schema whose target namespace is already in xs could clash, so the loop
            ' below first looks for a matching copy.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema's bytes once, and s2 is refilled for each candidate
                ' schema in the same namespace.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2's previous contents so each candidate is written
                        ' into an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte scan runs only when both serialized lengths match. For example,
                        ' with two 812-byte streams, a scan that reaches position 812 makes the
                        ' method return at once without touching xs.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop body is intended: the condition both advances the
                            ' streams and compares one byte from each, and the loop stops at the
                            ' end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning here leaves xs unchanged, so repeated calls with the same
                            ' schema set do not add the DataSet schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed in Finally, so they are released on the early
                    ' return and on any write exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has the DataSet's target namespace, or when none of
            ' those schemas passed the byte scan above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        
        ''' <summary>
        ''' Cached column references let typed accessors and row properties reach columns without a
        ''' name lookup; InitClass sets them for new tables and InitVars rebinds them after
        ''' deserialization or cloning.
        ''' </summary>
        Private columnqBankAccNo As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit wrap InitClass, so columns and constraints are built as one
            ' initialization batch.
            MyBase.New
            Me.TableName = "aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the owning
            ' DataSet's, so settings the table simply inherited stay inherited.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            Get
                ' Index goes straight to Rows, so an index below zero or at Count or above throws
                ' from the collection.
                Return CType(Me.Rows(index),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised by the overrides further down,
        ''' with the row already cast to aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal qBankAccNo As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            Dim rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            ' The array order must match the order in which InitClass adds the columns:
            ' qBankAccNo, qFundCode, qCurrencyCode, qCPCode.
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, qFundCode, qCurrencyCode, qCPCode}
            rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow.ItemArray = columnValuesArray
            ' The add fails if qBankAccNo repeats an existing key, because of Constraint1, or if a
            ' value breaks a column's MaxLength or non-null rule.
            Me.Rows.Add(rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            Return rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            ' Rows.Find searches on the primary key set by Constraint1, which is qBankAccNo alone;
            ' it returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new table from CreateInstance, and InitVars
            ' then points the fields at the clone's own columns instead of this table's.
            Dim cln As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed table makes Clone and Copy produce
            ' aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable instances rather than plain
            ' DataTables.
            Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so renaming a column in InitClass without changing it
            ' here leaves the matching field as Nothing.
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created as a String column mapped as an XML element, then added in
            ' the fixed order that the add method's array depends on.
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' FindByqBankAccNo searches on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo}, true))
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.Unique = true
            ' MaxLength limits are 20 characters for the bank account and counterparty codes, 15
            ' for the fund code and 3 for the currency code; longer strings are rejected when
            ' assigned.
            Me.columnqBankAccNo.MaxLength = 20
            ' All four columns disallow DBNull, so a row missing any of them fails when it is
            ' added to the table.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow() As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the new row is
            ' detached until it is added.
            Return CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Row factory called by the base NewRow and by data loading, so every row this table
            ' creates is of the typed row class.
            Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type it holds, for use when creating row arrays.
            Return GetType(aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row change is committed to the table, with the action (for example
            ' Add or Change) passed through from the base arguments.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Fires before a change is applied; throwing from a typed handler rejects the change,
            ' the same as from an untyped RowChanging handler.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Once the row is deleted, only its original version can be read, so typed handlers
            ' must not read current column values from it.
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event; either can stop the deletion by
            ' throwing.
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            ' Removes the row outright and accepts it, so no deletion is left pending; call Delete
            ' on the row instead when a later update must remove it from the source.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
