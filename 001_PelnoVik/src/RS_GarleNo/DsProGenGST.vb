' Defines typed DataTable classes nested in the DsProGenGST DataSet. The first holds rows keyed by
' qPaymentType, each with debit and credit GL codes, a description and who keyed the entry and
' when; the second declares eighteen columns covering invoice, fund, payment type, amounts,
' currency, tax, counterparty and audit fields. Each table creates its columns in InitClass, and
' InitVars rebinds the private column fields by name after cloning or deserialization, so the
' typed accessors and the add, find and remove helpers work on the current instance's columns. Row
' events from the base DataTable are re-raised as typed events that carry the cast row.
' GetTypedTableSchema describes a table for XML serialization and adds the DataSet schema to the
' caller's schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAGSTPmtTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTPmtTypeCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is committed, so a handler that
            ''' throws stops the change; handlers receive the row already cast to
            ''' BoAAAGSTPmtTypeCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowChanging As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after an add, edit, commit or rollback has taken effect;
            ''' the DataRowAction in the event args says which of these occurred.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowChanged As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted or removed, while its
            ''' current values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowDeleting As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened; reading a Deleted row's
            ''' current values then throws, so a handler that needs the data must ask for
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowDeleted As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from NewBoAAAGSTPmtTypeCalsavoRow. The row must not already
            ''' belong to a table, and adding it runs the unique and not-null checks, so a duplicate
            ''' qPaymentType throws ConstraintException and leaves the table unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGSTPmtTypeCalsavoRow(ByVal row As BoAAAGSTPmtTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call, placing the six arguments by position. For
            ''' example, a qPaymentType of "ABCDEF" is rejected because that column's MaxLength is
            ''' 5, and a qPaymentType already in the table throws ConstraintException at the
            ''' Rows.Add step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGSTPmtTypeCalsavoRow(ByVal qPaymentType As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGSTPmtTypeCalsavoRow
                Dim rowBoAAAGSTPmtTypeCalsavoRow As BoAAAGSTPmtTypeCalsavoRow = CType(Me.NewRow,BoAAAGSTPmtTypeCalsavoRow)
                ' The array order must match the column order created in InitClass; reordering the
                ' columns there without changing this array would put values in the wrong fields
                ' or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qPaymentType, DebitGLCode, CreditGLCode, Description, KeyInDate, KeyInBy}
                ' Assigning ItemArray on the still detached row converts each value to its
                ' column's type, so a KeyInDate that cannot become a Date raises an exception
                ' before anything is added.
                rowBoAAAGSTPmtTypeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoAAAGSTPmtTypeCalsavoRow)
                Return rowBoAAAGSTPmtTypeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass declares on qPaymentType and
            ''' returns Nothing when no row has that value, so callers must test the result before
            ''' using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentType(ByVal qPaymentType As String) As BoAAAGSTPmtTypeCalsavoRow
                ' Rows.Find takes one value per primary key column, hence the one-element array.
                Return CType(Me.Rows.Find(New Object() {qPaymentType}),BoAAAGSTPmtTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance made by CreateInstance.
            ''' InitVars then points the private column fields at the clone's own columns; without
            ''' that step, typed column access on the clone would reach the source table's columns
            ''' or Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAGSTPmtTypeCalsavoDataTable = CType(MyBase.Clone,BoAAAGSTPmtTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create this typed class rather than a plain DataTable when
            ''' cloning or copying, which is what makes the cast in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAGSTPmtTypeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name. A column absent from the table leaves its field
            ''' Nothing, so renaming a column in InitClass requires the same name here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPaymentType = MyBase.Columns("qPaymentType")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Column creation order fixes the ItemArray positions that
            ''' AddBoAAAGSTPmtTypeCalsavoRow fills. The constraint and limits set below are what
            ''' Rows.Add and value assignment enforce.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentType)
                Me.columnDebitGLCode = New Global.System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqPaymentType relies on; without a primary key, Rows.Find throws
                ' MissingPrimaryKeyException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentType}, true))
                Me.columnqPaymentType.AllowDBNull = false
                Me.columnqPaymentType.Unique = true
                ' MaxLength applies to string values set on the column, so a 6-character
                ' qPaymentType is rejected and 5 or fewer is accepted. The GL code columns below
                ' allow 6 characters, Description 50 and KeyInBy 20.
                Me.columnqPaymentType.MaxLength = 5
                ' All six columns of this table are marked AllowDBNull false, so every row that
                ' reaches the table must carry a value in each field.
                Me.columnDebitGLCode.AllowDBNull = false
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not in Rows until it is
            ''' passed to AddBoAAAGSTPmtTypeCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGSTPmtTypeCalsavoRow() As BoAAAGSTPmtTypeCalsavoRow
                Return CType(Me.NewRow,BoAAAGSTPmtTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The table creates its rows here, which is why NewRow can always be cast to
                ' BoAAAGSTPmtTypeCalsavoRow.
                Return New BoAAAGSTPmtTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so the row arrays it builds, such as
            ''' the results of Select, are typed as BoAAAGSTPmtTypeCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAGSTPmtTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so ordinary DataTable.RowChanged handlers run before the typed
            ''' event. The typed event args are allocated only when a typed handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAGSTPmtTypeCalsavoRowChangedEvent) Is Nothing) Then
                    ' Rows of this table come from NewRowFromBuilder, so the cast of e.Row
                    ' succeeds.
                    RaiseEvent BoAAAGSTPmtTypeCalsavoRowChanged(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the pre-change notification: an exception from either the base
            ''' handlers or the typed handlers propagates out and stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGSTPmtTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtTypeCalsavoRowChanging(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first, then the typed Deleted event if anyone subscribed.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGSTPmtTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtTypeCalsavoRowDeleted(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown here, by base or typed handlers, prevents the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGSTPmtTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtTypeCalsavoRowDeleting(Me, New BoAAAGSTPmtTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes and accepts the row in one step. The row disappears
            ''' from the table, and no Deleted row is left for a data adapter to send to the
            ''' database; the deleting and deleted events still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGSTPmtTypeCalsavoRow(ByVal row As BoAAAGSTPmtTypeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own: a
            ''' sequence of any number of elements from the XML Schema namespace followed by exactly
            ''' one diffgram element, plus fixed attributes naming the DataSet namespace and this
            ''' table's type name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenGST instance is created here only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be
                ' absent or repeated. any2 keeps the default MaxOccurs of 1, so with MinOccurs 1
                ' exactly one diffgram element is expected.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching content only when a schema for it is known,
                ' and otherwise accepts it unchecked.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Reading the value from a DsProGenGST instance keeps this attribute in step with
                ' the DataSet's declared namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGSTPmtTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adds the DataSet schema to xs unless a schema with the same target namespace and
                ' identical serialized bytes is already there. This prevents duplicate
                ' registration when several tables of this DataSet are described into the same
                ' set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 receives the DataSet schema's bytes once; each candidate in xs is
                        ' then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from being counted.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step until the end of s1 or the first
                                ' unequal pair. For two 1200-byte schemas that first differ at the
                                ' 300th byte, the loop stops with s1.Position at 300, the check
                                ' below fails, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts the schema as already present, so
                                ' the type is returned without calling xs.Add.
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
                ' Reached when xs has no schema for the target namespace, or when none of its
                ' schemas for that namespace compared equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGSTPaymentTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTPaymentTrnRow)
            
            ''' <summary>
            ''' Each private field holds the DataColumn exposed by the matching read-only property
            ''' below. The fields stay Nothing until the constructor's setup or InitVars assigns
            ''' them.
            ''' </summary>
            Private columnqInvNo As Global.System.Data.DataColumn
            
            Private columnOriginalInv As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqPaymentType As Global.System.Data.DataColumn
            
            Private columnqRecType As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnServAmt As Global.System.Data.DataColumn
            
            Private columnGSTAmt As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnTaxCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnCPGSTNo As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnEntryDate As Global.System.Data.DataColumn
            
            Private columnCancelDate As Global.System.Data.DataColumn
            
            Private columnUploadFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table, then runs InitClass between BeginInit and EndInit, so the base
            ''' table defers part of its setup processing until all columns and constraints are in
            ''' place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGSTPaymentTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates an empty table that carries over settings from the given table but not its
            ''' columns or rows. CaseSensitive, Locale and Namespace are copied only when they
            ''' differ from the owning DataSet's, so a table that merely inherits them keeps
            ''' inheriting. table.DataSet is read without a check, so the source table must belong
            ''' to a DataSet.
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
            ''' Used by deserialization: the base constructor restores the schema and data from
            ''' info, and InitVars then binds the column fields, because the parameterless
            ''' constructor's InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties hand callers the DataColumn objects for expressions, sorting or
            ''' relations without looking columns up by name. Each returns whatever the constructor
            ''' or InitVars last assigned to its field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriginalInvColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriginalInv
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
            Public ReadOnly Property qPaymentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPaymentType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRecTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRecType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPGSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPGSTNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEntryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadFlag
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
            ''' Browsable false hides this property from designer property grids. Rows.Count
            ''' includes rows marked deleted until changes are accepted, so it can exceed the number
            ''' of rows a view or a loop that skips deleted rows would see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
