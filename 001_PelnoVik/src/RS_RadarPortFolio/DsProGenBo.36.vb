' Defines typed table classes nested in the DsProGenBo dataset that give named, typed access to
' columns and rows. FENNODEX_AIMS_TSCFDataTable builds six columns in InitClass and keeps a field
' per column, which InitVars rebinds by name after cloning or deserialization. It re-raises the
' base DataTable row events with typed rows. Rows enter through NewFENNODEX_AIMS_TSCFRow or
' AddFENNODEX_AIMS_TSCFRow, and both rely on NewRowFromBuilder to make typed rows. The shared
' GetTypedTableSchema on the NAV and TSCF tables supplies their XML schema type, and adds the
' dataset schema to the caller's set only when no byte-identical copy is already there.
' SELDALIX_GetCNDNJournalEntriesDataTable holds nineteen column fields and sets its table name
' when constructed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class FENNODEX_AIMS_NAVDataTable
            Inherits TypedTableBase(Of FENNODEX_AIMS_NAVRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds a complex type whose content is a sequence of two wildcards, so the table
                ' is described in XML as an inline schema followed by diffgram data, not as fixed
                ' columns.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset is made on every call, only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace, which
                ' is where an inline schema can appear.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements only when their schema is known and
                ' accepts them otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the dataset namespace and the typed table class name,
                ' FENNODEX_AIMS_NAVDataTable, to the receiving side.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FENNODEX_AIMS_NAVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs below, unless a schema with the same target
                ' namespace and identical serialized bytes is already in the set.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the written dataset schema, and s2 is reused for each candidate
                    ' schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2 so the previous candidate's bytes don't
                            ' remain ahead of this one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is checked first, so schemas of different sizes (for example
                            ' 1200 against 1180 bytes) are skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: each pass of the condition reads one
                                ' byte from each stream, and the loop stops when the bytes differ
                                ' or s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding a second copy of the schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both memory streams are closed on
                        ' every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace or when no candidate
                ' matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FENNODEX_AIMS_TSCFDataTable
            Inherits TypedTableBase(Of FENNODEX_AIMS_TSCFRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass when the table is built and by InitVars when
            ''' columns already exist; the typed column properties return these fields.
            ''' </summary>
            Private columnFieldID As DataColumn
            
            Private columnSecurityIdType As DataColumn
            
            Private columnSecurityID As DataColumn
            
            Private columnAccountName As DataColumn
            
            Private columnNumericValue As DataColumn
            
            Private columnCharValue As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' Builds an empty table from scratch: names it, then creates its columns inside
                ' BeginInit and EndInit so the column setup is applied as one initialization step.
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_TSCF"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table without creating any columns.
                ' table.DataSet must not be Nothing, because the comparisons below read it.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values, so in all other cases the new table keeps following the
                ' dataset defaults.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitClass is not run here, so InitVars must rebind the column fields by name, or
                ' the typed column properties would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FieldIDColumn() As DataColumn
                Get
                    Return Me.columnFieldID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecurityIdTypeColumn() As DataColumn
                Get
                    Return Me.columnSecurityIdType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecurityIDColumn() As DataColumn
                Get
                    Return Me.columnSecurityID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccountNameColumn() As DataColumn
                Get
                    Return Me.columnAccountName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NumericValueColumn() As DataColumn
                Get
                    Return Me.columnNumericValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CharValueColumn() As DataColumn
                Get
                    Return Me.columnCharValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The row count includes rows marked deleted that have not yet been accepted,
                    ' because it reads Rows.Count directly.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_TSCFRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row typed. An index
                    ' outside 0 to Count-1 makes Rows throw.
                    Return CType(Me.Rows(index),FENNODEX_AIMS_TSCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below mirror the base DataTable row events and are raised by
            ''' the On... overrides further down.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowChanging As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowChanged As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowDeleting As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FENNODEX_AIMS_TSCFRowDeleted As FENNODEX_AIMS_TSCFRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
                ' The row must come from this table's NewRow or NewFENNODEX_AIMS_TSCFRow; a row
                ' that already belongs to a table is refused by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_TSCFRow(ByVal FieldID As String, ByVal SecurityIdType As String, ByVal SecurityID As String, ByVal AccountName As String, ByVal NumericValue As Decimal, ByVal CharValue As Decimal) As FENNODEX_AIMS_TSCFRow
                ' Values are placed by position in the order that InitClass adds the columns:
                ' FieldID, SecurityIdType, SecurityID, AccountName, NumericValue, CharValue.
                Dim rowFENNODEX_AIMS_TSCFRow As FENNODEX_AIMS_TSCFRow = CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
                Dim columnValuesArray() As Object = New Object() {FieldID, SecurityIdType, SecurityID, AccountName, NumericValue, CharValue}
                ' The values are set while the row is still detached, before Rows.Add, so the
                ' read-only columns can take their values at this point.
                rowFENNODEX_AIMS_TSCFRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events with action Add, and it is
                ' where the column constraints such as MaxLength are enforced.
                Me.Rows.Add(rowFENNODEX_AIMS_TSCFRow)
                Return rowFENNODEX_AIMS_TSCFRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance. InitVars then points the
                ' column fields at the clone's own columns by name, so they don't point at this
                ' table's columns.
                Dim cln As FENNODEX_AIMS_TSCFDataTable = CType(MyBase.Clone,FENNODEX_AIMS_TSCFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class lets base operations such as Clone and Copy produce
                ' typed tables rather than plain DataTable objects.
                Return New FENNODEX_AIMS_TSCFDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by column name. A name missing from Columns leaves its field as
                ' Nothing, and the matching property then returns Nothing.
                Me.columnFieldID = MyBase.Columns("FieldID")
                Me.columnSecurityIdType = MyBase.Columns("SecurityIdType")
                Me.columnSecurityID = MyBase.Columns("SecurityID")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnNumericValue = MyBase.Columns("NumericValue")
                Me.columnCharValue = MyBase.Columns("CharValue")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and ItemArray positions depend on it.
                ' Reordering these lines changes which value lands in which column in
                ' AddFENNODEX_AIMS_TSCFRow.
                Me.columnFieldID = New DataColumn("FieldID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' MappingType.Element writes each column as a child element in XML, and the
                ' Nothing argument means the column has no expression.
                MyBase.Columns.Add(Me.columnFieldID)
                Me.columnSecurityIdType = New DataColumn("SecurityIdType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityIdType)
                Me.columnSecurityID = New DataColumn("SecurityID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityID)
                Me.columnAccountName = New DataColumn("AccountName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnNumericValue = New DataColumn("NumericValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNumericValue)
                Me.columnCharValue = New DataColumn("CharValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCharValue)
                ' FieldID and SecurityIdType are read-only and length-limited. A six-character
                ' FieldID exceeds MaxLength 5 and is refused.
                Me.columnFieldID.ReadOnly = true
                Me.columnFieldID.MaxLength = 5
                Me.columnSecurityIdType.ReadOnly = true
                Me.columnSecurityIdType.MaxLength = 3
                ' SecurityID and AccountName are the only columns here that stay writable after a
                ' row is added; they are limited to 50 and 15 characters.
                Me.columnSecurityID.MaxLength = 50
                Me.columnAccountName.MaxLength = 15
                ' Both decimal value columns are read-only, so after a row is added they only get
                ' their values when it is added.
                Me.columnNumericValue.ReadOnly = true
                Me.columnCharValue.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_TSCFRow() As FENNODEX_AIMS_TSCFRow
                ' Returns a detached row that has the table's schema. It becomes part of the table
                ' only after AddFENNODEX_AIMS_TSCFRow(row).
                Return CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
            End Function
            
            ''' <summary>
            ''' Lets NewRow build FENNODEX_AIMS_TSCFRow instances, which the casts in
            ''' NewFENNODEX_AIMS_TSCFRow and AddFENNODEX_AIMS_TSCFRow rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FENNODEX_AIMS_TSCFRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to expect; it matches the class that
                ' NewRowFromBuilder creates.
                Return GetType(FENNODEX_AIMS_TSCFRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain DataTable RowChanged subscribers are
                ' notified before the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, and in that case
                ' no typed event args are allocated.
                If (Not (Me.FENNODEX_AIMS_TSCFRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowChanged(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowChanging(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state, so reading its current values
                ' from a handler will fail.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowDeleted(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the delete, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_TSCFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_TSCFRowDeleting(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
                ' Rows.Remove takes the row out of the table completely instead of marking it
                ' Deleted, so no deleted row is left behind for later processing of changes.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named in the XmlSchemaProviderAttribute on this class. It works the
            ''' same way as the one above, but tableTypeName names FENNODEX_AIMS_TSCFDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' Every call builds its own dataset instance, so repeated calls compare the same
                ' freshly written schema against whatever xs already holds.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute carries the dataset's namespace, so a reader can
                ' match the table to its dataset schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The only value in this method that differs from the NAV table's provider is this
                ' fixed table type name.
                attribute2.FixedValue = "FENNODEX_AIMS_TSCFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Same duplicate check as the NAV provider: if xs already has a schema with this
                ' target namespace, each candidate is written out and compared byte by byte with
                ' the dataset schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' The reused buffer is cleared before every write so that only the
                            ' current candidate's bytes are compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams; the loop stops at
                                ' the first differing pair or when s1 has been read completely.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full pass through s1 means the candidate is taken as
                                ' identical, so the existing schema is kept and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed here on the early-return path as well as on the
                        ' normal path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' With no identical schema found, the dataset schema is added so the returned
                ' type's wildcards have definitions to resolve against.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
            
            ''' <summary>
            ''' Nineteen column fields for this table. The constructor below doesn't assign them
            ''' directly; they stay Nothing until a column setup routine fills them.
            ''' </summary>
            Private columnOP_PK_ID As DataColumn
            
            Private columnUW_order_no As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnBFECode As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnfund_id As DataColumn
            
            Private columnfund_currency As DataColumn
            
            Private columnnav As DataColumn
            
            Private columnnet_amount As DataColumn
            
            Private columnm_net_amount As DataColumn
            
            Private columnunit As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columncurrency_rate As DataColumn
            
            Private columnm_currency_rate As DataColumn
            
            Private columnremark As DataColumn
            
            Private columntype As DataColumn
            
            Private columnworkflow_code As DataColumn
            
            Private columnref_no As DataColumn
            
            Private columnip_address As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, and it is the name the table goes
                ' by within its dataset and in XML.
                Me.TableName = "SELDALIX_GetCNDNJournalEntries"
                ' BeginInit and EndInit bracket InitClass so that the column setup is applied as
                ' one initialization step when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
