' Defines typed table classes nested in the partial DsProGenBo DataSet: the end of one table's
' class, which relays row events, removes rows and supplies an XML schema, and a complete table
' with four required string columns keyed on qBankAccNo. For the second table, the public
' constructor builds its columns through InitClass, while deserialization and Clone instead rebind
' the cached column fields through InitVars, because there the columns already exist. Row events
' flow from the DataTable base through the On... overrides into typed events carrying typed rows.
' The schema method adds the DataSet schema to the caller's set unless a byte-identical copy is
' already there.
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Calls the base first, so the plain DataTable RowChanging event fires before the typed
        ''' one, then casts e.Row to the typed row class; that cast relies on every row in this
        ''' table being of that class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The ...Event field is the hidden delegate Visual Basic keeps for the event; it is
            ' Nothing when no handler is attached, and then no wrapper event object is created.
            If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked Deleted, using the same base-first, handler-check
        ''' pattern as OnRowChanging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, so handlers still see the row in its prior state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it from the table at once, so unlike Delete it
        ''' leaves no Deleted row behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named by the table's XmlSchemaProviderAttribute: returns a complex type
        ''' that accepts an inline schema plus a diffgram, and makes sure the DataSet's own schema
        ''' is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Scratch DataSet, used only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, processed
            ' laxly, to carry an inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the diffgram namespace, since MaxOccurs
            ' keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table class name so a reader
            ' can map the type back to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMstNProdDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Byte comparison is only needed when xs already holds schemas for the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1; s2 is cleared with
                    ' SetLength(0) and refilled for each candidate so earlier bytes never linger.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap prefilter: a 1200-byte schema is never
                        ' byte-compared with an 1180-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or a byte differs; equal
                            ' lengths keep s2 from ending first. If bytes at index 37 differ,
                            ' s1.Position stops at 38, not the length, so the next candidate is
                            ' tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 fully consumed means every byte matched, so the type is returned
                            ' without adding a duplicate schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return inside the loop as well, so both memory streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte; in the
            ' second case xs ends up holding more than one schema for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        
        ''' <summary>
        ''' Cached column references that the typed properties return; set by InitClass for a new
        ''' table and by InitVars after deserialization or Clone.
        ''' </summary>
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so column, constraint and property setup happens
        ''' as one initialization of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but creates no columns. CaseSensitive,
        ''' Locale (compared by culture name) and Namespace are copied only when they differ from
        ''' the owning DataSet, so matching values keep following the DataSet; table.DataSet must
        ''' not be Nothing.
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
        ''' The base constructor restores columns from the serialized data, and InitVars then points
        ''' the cached fields at them; without it the column properties would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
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
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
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
        ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property lists.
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
        ''' Rows(index) throws for an index outside 0 to Count - 1; the result is cast to the typed
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised only by the On... overrides
        ''' below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and not already be in the table; Rows.Add
        ''' also enforces the not-null, length and primary-key rules set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order built in
        ''' InitClass. A 21-character qBankAccNo breaks its MaxLength of 20 and is rejected, and a
        ''' Nothing value leaves a required column null so Add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal qBankAccNo As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            Dim rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, qFundCode, qCurrencyCode, qCPCode}
            rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            Return rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            ' Rows.Find searches by the primary key defined on qBankAccNo in InitClass and returns
            ' Nothing when no row has that value.
            Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base cloning and copying code create this typed class instead of a plain
            ' DataTable.
            Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is a String stored as an XML element, with no expression; the order of
            ' these Add calls fixes the ItemArray positions used by the Add overload.
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByqBankAccNo and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
            ' qBankAccNo is required and unique to agree with the key; length limits are 20, 15, 3
            ' and 20 characters, and all four columns reject nulls.
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.Unique = true
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow() As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            ' Returns a detached row; all four required columns must be set before it is passed to
            ' the Add method.
            Return CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow build the typed row class, which every CType to that row type in this
            ' class relies on.
            Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table so arrays of rows it builds use that
            ' type.
            Return GetType(aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after a change is committed to the row, with the same base-first,
            ' handler-check pattern.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a change is applied, so handlers still see the old values.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires once the row is marked Deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            ' Deletes and detaches the row in one step, leaving no Deleted row for a later update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
