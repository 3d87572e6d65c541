' Defines part of a strongly typed DataSet: an XML schema provider for one nested table type, and
' a complete typed table for a general-ledger mapping library with seven columns and a composite
' primary key on qPrefix and qGLMapLib. The public constructor builds the columns through
' InitClass. Deserialization and Clone instead rebind the cached column fields by name through
' InitVars. Typed add, find and remove methods wrap the base Rows collection. The On* overrides
' forward each base row event as a typed event. GetTypedTableSchema describes the table for XML
' serialization and registers the dataset's schema in a schema set only when no identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
        Inherits TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
        
        ''' <summary>
        ''' Returns a complex type made of two parts: any number of XSD elements, then one required
        ''' diffgram element, plus fixed namespace and tableTypeName attributes. As a side effect it
        ''' adds the dataset's schema to xs unless a schema under the same target namespace
        ''' serializes to the same bytes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only so its Namespace and serializable schema
            ' can be read; it holds no data.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part occur zero or more
            ' times without bound.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute, so readers see the dataset's namespace as the only
            ' permitted value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison is needed only when xs already holds schemas for this target
            ' namespace; otherwise control falls straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is then
                    ' rewritten into the reused s2 buffer.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes, so the length test
                        ' compares only the current candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte loop is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step. The loop stops at the first
                            ' pair that differs or when s1 runs out; for two equal 3-byte streams
                            ' it ends with s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without adding dsSchema, so the set does not get a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAGLMapLibraryCalsavoDataTable
        Inherits TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
        
        ''' <summary>
        ''' These cached column references are filled by InitClass for new tables and by InitVars
        ''' after deserialization or Clone; the typed properties and AddBoAAAGLMapLibraryCalsavoRow
        ''' rely on them.
        ''' </summary>
        Private columnqGLMapLib As DataColumn
        
        Private columnqPrefix As DataColumn
        
        Private columnGLMapLibDesc As DataColumn
        
        Private columnGLPurpose As DataColumn
        
        Private columnGLType As DataColumn
        
        Private columnControlCode As DataColumn
        
        Private columnCashFlag As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built, so the table already has its
            ' name when the columns are created.
            Me.TableName = "BoAAAGLMapLibraryCalsavo"
            ' BeginInit and EndInit bracket column and constraint creation as one initialization
            ' phase.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table. No columns, rows or
            ' constraints are copied and InitClass is not called, so the column fields stay
            ' Nothing. The table must belong to a DataSet, since table.DataSet is dereferenced
            ' without a check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value; otherwise the new table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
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
            ' The base constructor restores the columns from the serialized data, so InitClass
            ' must not run again. InitVars only rebinds the fields by column name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following column properties return the cached fields. They are Nothing for
        ''' a table made by the Friend copy constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLMapLibColumn() As DataColumn
            Get
                Return Me.columnqGLMapLib
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPrefixColumn() As DataColumn
            Get
                Return Me.columnqPrefix
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLMapLibDescColumn() As DataColumn
            Get
                Return Me.columnGLMapLibDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLPurposeColumn() As DataColumn
            Get
                Return Me.columnGLPurpose
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLTypeColumn() As DataColumn
            Get
                Return Me.columnGLType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControlCodeColumn() As DataColumn
            Get
                Return Me.columnControlCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlagColumn() As DataColumn
            Get
                Return Me.columnCashFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLMapLibraryCalsavoRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                ' BoAAAGLMapLibraryCalsavoRow; an index out of range throws from Rows.
                Return CType(Me.Rows(index),BoAAAGLMapLibraryCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised only from the On* overrides below, after the base
        ''' handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowChanging As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowChanged As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowDeleting As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLMapLibraryCalsavoRowDeleted As BoAAAGLMapLibraryCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
            ' The row should come from NewBoAAAGLMapLibraryCalsavoRow and must not already belong
            ' to a table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAGLMapLibraryCalsavoRow(ByVal qGLMapLib As String, ByVal qPrefix As String, ByVal GLMapLibDesc As String, ByVal GLPurpose As String, ByVal GLType As String, ByVal ControlCode As String, ByVal CashFlag As Short) As BoAAAGLMapLibraryCalsavoRow
            Dim rowBoAAAGLMapLibraryCalsavoRow As BoAAAGLMapLibraryCalsavoRow = CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
            ' Values are positional and must follow the InitClass column order, with CashFlag last
            ' as a boxed Short.
            Dim columnValuesArray() As Object = New Object() {qGLMapLib, qPrefix, GLMapLibDesc, GLPurpose, GLType, ControlCode, CashFlag}
            rowBoAAAGLMapLibraryCalsavoRow.ItemArray = columnValuesArray
            ' Adding the row enforces the primary key, so a second row with the same qPrefix and
            ' qGLMapLib pair throws a ConstraintException.
            Me.Rows.Add(rowBoAAAGLMapLibraryCalsavoRow)
            Return rowBoAAAGLMapLibraryCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPrefixqGLMapLib(ByVal qPrefix As String, ByVal qGLMapLib As String) As BoAAAGLMapLibraryCalsavoRow
            ' Find searches the primary key in constraint order, qPrefix then qGLMapLib. For
            ' example, ("AB", "X1") matches the row whose qPrefix is "AB" and whose qGLMapLib is
            ' "X1"; it returns Nothing when no row has that pair.
            Return CType(Me.Rows.Find(New Object() {qPrefix, qGLMapLib}),BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure but leaves the clone's fields pointing at this
            ' table's columns. InitVars repoints them to the clone's own columns.
            Dim cln As BoAAAGLMapLibraryCalsavoDataTable = CType(MyBase.Clone,BoAAAGLMapLibraryCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base cloning and copying call this to get a typed instance rather than a plain
            ' DataTable.
            Return New BoAAAGLMapLibraryCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name; a missing column leaves its field Nothing instead of
            ' throwing here.
            Me.columnqGLMapLib = MyBase.Columns("qGLMapLib")
            Me.columnqPrefix = MyBase.Columns("qPrefix")
            Me.columnGLMapLibDesc = MyBase.Columns("GLMapLibDesc")
            Me.columnGLPurpose = MyBase.Columns("GLPurpose")
            Me.columnGLType = MyBase.Columns("GLType")
            Me.columnControlCode = MyBase.Columns("ControlCode")
            Me.columnCashFlag = MyBase.Columns("CashFlag")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes ItemArray positions.
            ' AddBoAAAGLMapLibraryCalsavoRow relies on this exact order.
            Me.columnqGLMapLib = New DataColumn("qGLMapLib", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqGLMapLib)
            Me.columnqPrefix = New DataColumn("qPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPrefix)
            Me.columnGLMapLibDesc = New DataColumn("GLMapLibDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLMapLibDesc)
            Me.columnGLPurpose = New DataColumn("GLPurpose", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLPurpose)
            Me.columnGLType = New DataColumn("GLType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLType)
            Me.columnControlCode = New DataColumn("ControlCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlCode)
            Me.columnCashFlag = New DataColumn("CashFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            ' The final argument marks this two-column unique constraint as the primary key, which
            ' Rows.Find in FindByqPrefixqGLMapLib needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPrefix, Me.columnqGLMapLib}, true))
            ' Nullability and MaxLength are enforced whenever values are written to these columns.
            Me.columnqGLMapLib.AllowDBNull = false
            Me.columnqGLMapLib.MaxLength = 6
            Me.columnqPrefix.AllowDBNull = false
            Me.columnqPrefix.MaxLength = 20
            Me.columnGLMapLibDesc.AllowDBNull = false
            Me.columnGLMapLibDesc.MaxLength = 100
            Me.columnGLPurpose.AllowDBNull = false
            Me.columnGLPurpose.MaxLength = 20
            Me.columnGLType.AllowDBNull = false
            Me.columnGLType.MaxLength = 5
            ' ControlCode is the only column that accepts DBNull; its length is still limited to
            ' 6.
            Me.columnControlCode.MaxLength = 6
            Me.columnCashFlag.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAGLMapLibraryCalsavoRow() As BoAAAGLMapLibraryCalsavoRow
            ' The new row is detached. It belongs to the table only after
            ' AddBoAAAGLMapLibraryCalsavoRow.
            Return CType(Me.NewRow,BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Overriding this makes NewRow build typed rows, which every CType to
            ' BoAAAGLMapLibraryCalsavoRow in this class depends on.
            Return New BoAAAGLMapLibraryCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' This tells the base table which row class it holds.
            Return GetType(BoAAAGLMapLibraryCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event runs first. The typed event is raised only when a handler is
            ' attached, which the check on the backing field detects.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanged(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' A handler of the Changing event sees the proposed change before it is committed, so
            ' an exception thrown there stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowChanging(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this fires the row is deleted, so handlers that read its current column
            ' values get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleted(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires before the row is marked, so handlers can still read its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAGLMapLibraryCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAGLMapLibraryCalsavoRowDeleting(Me, New BoAAAGLMapLibraryCalsavoRowChangeEvent(CType(e.Row,BoAAAGLMapLibraryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAGLMapLibraryCalsavoRow(ByVal row As BoAAAGLMapLibraryCalsavoRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted, so no pending
            ' delete is left to send to a data source.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
