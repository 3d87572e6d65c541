' Typed DataTable classes nested in the DsProEqtBo DataSet give strongly typed access to two
' tables. BoEqtEvtDecTmpDataTable builds its eight columns and a primary key on qEvtID in
' InitClass. It caches each DataColumn in a field that InitVars rebinds by name after
' deserialization or cloning, and it re-raises the base row change and delete notifications as
' typed events carrying BoEqtEvtDecTmpRow. Its shared GetTypedTableSchema describes the table for
' XML serialization and adds the DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there. aaEQTHandlingFeeCalsavoDataTable sets its name and copies
' table settings in its constructors, and it exposes its columns through cached fields in the same
' way.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoEqtEvtDecTmpDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDecTmpRow)
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns, constraints and rows from
            ''' info, but the cached column fields start as Nothing. InitVars must run afterwards,
            ''' or every ...Column accessor on this instance would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The ...Column accessors below only return fields cached by InitClass or InitVars.
            ''' They do no lookup, and they stay Nothing on an instance where neither has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEvtID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' ExDate is the only date column declared non-nullable in InitClass; DeclareDate,
            ''' FileDate and KeyInDate may hold DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            ''' <summary>
            ''' Description has no practical length limit, since InitClass sets its MaxLength to
            ''' Integer.MaxValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileDate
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
            ''' Counts every entry in Rows, so rows marked Deleted but not yet accepted are
            ''' included. Browsable(false) keeps this property out of property grids.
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
            ''' The index is zero-based, and an index outside 0 to Count - 1 throws from the row
            ''' collection. The cast holds because NewRowFromBuilder makes every row of this table a
            ''' BoEqtEvtDecTmpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDecTmpRow
                Get
                    Return CType(Me.Rows(index),BoEqtEvtDecTmpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The On... overrides below raise the four typed events only after the base class has
            ''' raised its own untyped event, and only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowChanging As BoEqtEvtDecTmpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowChanged As BoEqtEvtDecTmpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowDeleting As BoEqtEvtDecTmpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowDeleted As BoEqtEvtDecTmpRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewBoEqtEvtDecTmpRow and must not already be
            ''' attached. A duplicate qEvtID raises a ConstraintException, and a null qEvtID,
            ''' qStockCode or ExDate raises a NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtEvtDecTmpRow(ByVal row As BoEqtEvtDecTmpRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtEvtDecTmpRow(ByVal qEvtID As String, ByVal qStockCode As String, ByVal ExDate As Date, ByVal DeclareDate As Date, ByVal Description As String, ByVal FileDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtEvtDecTmpRow
                Dim rowBoEqtEvtDecTmpRow As BoEqtEvtDecTmpRow = CType(Me.NewRow,BoEqtEvtDecTmpRow)
                ' Values go in by position, so this array must follow the column order set in
                ' InitClass; for example, qEvtID "E1" lands in column 0 and KeyInBy in column 7.
                ' The date parameters are value types, so Nothing passed for any of them arrives
                ' as Date.MinValue rather than DBNull, and this overload never leaves a date
                ' column null.
                Dim columnValuesArray() As Object = New Object() {qEvtID, qStockCode, ExDate, DeclareDate, Description, FileDate, KeyInDate, KeyInBy}
                rowBoEqtEvtDecTmpRow.ItemArray = columnValuesArray
                ' Adding the row fires the Changing and Changed events with DataRowAction.Add and
                ' enforces the qEvtID key before the row is returned.
                Me.Rows.Add(rowBoEqtEvtDecTmpRow)
                Return rowBoEqtEvtDecTmpRow
            End Function
            
            ''' <summary>
            ''' Searches the primary key set up by the constraint in InitClass and returns Nothing
            ''' when no row has this qEvtID. String comparison follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEvtID(ByVal qEvtID As String) As BoEqtEvtDecTmpRow
                Return CType(Me.Rows.Find(New Object() {qEvtID}),BoEqtEvtDecTmpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows. The clone's cached column fields stay empty until InitVars binds them
                ' to the clone's own columns rather than this table's.
                Dim cln As BoEqtEvtDecTmpDataTable = CType(MyBase.Clone,BoEqtEvtDecTmpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this so that copies come out as BoEqtEvtDecTmpDataTable
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoEqtEvtDecTmpDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the cached fields to columns that already exist, looking each one up by the
            ''' name InitClass gave it. A name with no matching column leaves its field Nothing
            ''' rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEvtID = MyBase.Columns("qEvtID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnDeclareDate = MyBase.Columns("DeclareDate")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnFileDate = MyBase.Columns("FileDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that fixes their ItemArray positions, and
                ' AddBoEqtEvtDecTmpRow depends on that order.
                Me.columnqEvtID = New Global.System.Data.DataColumn("qEvtID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtID)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnFileDate = New Global.System.Data.DataColumn("FileDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileDate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this constraint the table's primary key, which FindByqEvtID
                ' needs. The key also forbids duplicate qEvtID values.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEvtID}, true))
                Me.columnqEvtID.AllowDBNull = false
                Me.columnqEvtID.Unique = true
                ' Assigning a qEvtID longer than 15 characters is rejected with an
                ' ArgumentException; the 50-character limits below work the same way.
                Me.columnqEvtID.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' Among the dates, only ExDate is required; the other three keep the default that
                ' allows DBNull.
                Me.columnExDate.AllowDBNull = false
                Me.columnDescription.MaxLength = 2147483647
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The new row is detached and holds column defaults. Set qEvtID, qStockCode and ExDate
            ''' before passing it to AddBoEqtEvtDecTmpRow, since those columns reject null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtEvtDecTmpRow() As BoEqtEvtDecTmpRow
                Return CType(Me.NewRow,BoEqtEvtDecTmpRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is why every row in the table is a
            ''' BoEqtEvtDecTmpRow and the casts elsewhere succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoEqtEvtDecTmpRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoEqtEvtDecTmpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first. The explicit null check skips building a
                ' BoEqtEvtDecTmpRowChangeEvent when no handler is attached to the typed event.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoEqtEvtDecTmpRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowChanged(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This is raised before the change is committed, so a handler that throws cancels
                ' the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoEqtEvtDecTmpRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowChanging(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires, the row's Current values can no longer be read. Handlers
                ' that need its values must read another version, such as Original, where the row
                ' has one.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtEvtDecTmpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowDeleted(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This is raised while the row still holds its current values, before its state
                ' becomes Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtEvtDecTmpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowDeleting(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtEvtDecTmpRow(ByVal row As BoEqtEvtDecTmpRow)
                ' Rows.Remove drops the row at once, unlike DataRow.Delete, so no Deleted row is
                ' left behind to be sent to a data source as a delete.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared schema provider for XML serialization. It returns a complex type whose
            ''' content is any elements from the XML Schema namespace followed by a diffgram, tagged
            ''' with fixed namespace and tableTypeName attributes, and it makes sure xs holds the
            ''' DataSet's schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProEqtBo is built only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional
                ' and unbounded. The diffgram element below gets MinOccurs 1, so it must occur.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtEvtDecTmpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be in xs. dsSchema is added
                ' only when no stored copy serializes to the same bytes, which keeps duplicates
                ' out of the set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds dsSchema's bytes once, while s2 is cleared and refilled for
                        ' each candidate, so bytes from an earlier, longer candidate never linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of equal serialized length are compared byte by
                            ' byte; for example, 3,000 bytes against 3,001 is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty body is intended, because each test reads one byte
                                ' from each stream. The loop stops at the end of s1 or after the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reading s1 to its end counts as a match, so type is returned
                                ' without adding dsSchema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit, including the early Return above,
                        ' so both streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or no candidate matched, so the
                ' DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaEQTHandlingFeeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEQTHandlingFeeCalsavoRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the schema is built as one
                ' initialization step before the table is used.
                MyBase.New
                Me.TableName = "aaEQTHandlingFeeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies another table's settings but none of its columns or rows. The table must
            ''' belong to a DataSet, because that DataSet's settings are read. CaseSensitive, Locale
            ''' and Namespace are copied only where they differ from that DataSet: a table with
            ''' CaseSensitive True in a DataSet set to False gets True here, while matching values
            ''' are left at this table's defaults.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' As in the other deserialization constructor, InitVars rebinds the cached column
            ''' fields after the base restores the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every accessor in this class, this returns the cached field with no
                    ' lookup, so it is Nothing until the columns have been bound.
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExchgCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExchgCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalHandlingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLocalHandlingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalSSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLocalSST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignHandlingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignHandlingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignSSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignSST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignCurrency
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
            ''' KeyInDate follows KeyInBy here, the reverse of the other table's accessors. Order
            ''' does not matter, because each accessor returns its own field rather than a column
            ''' position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
