' Two strongly typed DataTable classes, nested in a typed DataSet, hold fund-group records: one
' keyed by the pair of group code and fund code, the other keyed by group code alone. Each record
' also carries a name or code plus an entry date and a user string. Callers build rows with
' NewRow, fill them through ItemArray in column order, and add them to Rows; lookups go through
' the primary key with Rows.Find, and casts to the typed row class depend on NewRowFromBuilder.
' Each table keeps cached column fields, which InitClass sets on fresh construction and InitVars
' rebinds by name after cloning or deserialization. A shared schema-provider function merges the
' DataSet's XML schema into a schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base DataTable notification, with the deleted
            ''' row cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpAssignCalsavoRowDeleted As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was created by this table's NewRow; a row that belongs to another
            ''' table or is already attached makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in a single call, and returns the attached row so
            ''' the caller can keep working with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_FundGrpAssignCalsavoRow(ByVal qFundGrpCode As String, ByVal qFundCode As String, ByVal KeyInDate As DateTime, ByVal KeyInBy As String) As _Limit_FundGrpAssignCalsavoRow
                Dim row As _Limit_FundGrpAssignCalsavoRow = CType(Me.NewRow,_Limit_FundGrpAssignCalsavoRow)
                ' The array order must match the column order that InitClass creates (group code,
                ' fund code, date, user); reordering would put values into the wrong columns or
                ' fail the DateTime conversion.
                Dim columnValuesArray() As Object = New Object() {qFundGrpCode, qFundCode, KeyInDate, KeyInBy}
                row.ItemArray = columnValuesArray
                ' Unique and non-null rules are checked here rather than on ItemArray, so a
                ' duplicate key pair or a missing value throws at this point and the row stays
                ' detached.
                Me.Rows.Add(row)
                Return row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundGrpCodeqFundCode(ByVal qFundGrpCode As String, ByVal qFundCode As String) As _Limit_FundGrpAssignCalsavoRow
                ' The key values must follow the primary-key column order (group code, then fund
                ' code); the result is Nothing when no row matches, so callers must test it before
                ' use.
                Return CType(Me.Rows.Find(New Object() {qFundGrpCode, qFundCode}),_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base copy builds the clone's columns anew, so the cached column fields are
                ' rebound by name to the clone's own columns before it is handed back.
                Dim cln As _Limit_FundGrpAssignCalsavoDataTable = CType(MyBase.Clone,_Limit_FundGrpAssignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs an empty instance, for example in Clone,
            ''' so copies keep the typed class instead of plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_FundGrpAssignCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name in the existing collection, so it works after Clone or
            ''' deserialization; a renamed column would leave its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from nothing. Column creation order sets the positional order that
            ''' the ItemArray overload relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this pair the primary key, which FindByqFundGrpCodeqFundCode
                ' needs. For example, adding ("G1","F1") twice throws ConstraintException, and
                ' string matching follows the table's CaseSensitive setting.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode, Me.columnqFundCode}, true))
                Me.columnqFundGrpCode.AllowDBNull = false
                ' A value longer than 15 characters is refused when assigned; a 16-character code
                ' throws instead of being truncated.
                Me.columnqFundGrpCode.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_FundGrpAssignCalsavoRow() As _Limit_FundGrpAssignCalsavoRow
                ' The row is detached and only joins the table when passed to
                ' Add_Limit_FundGrpAssignCalsavoRow.
                Return CType(Me.NewRow,_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for every new row, so each row is the typed class and
            ''' the CType casts throughout the class cannot fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _Limit_FundGrpAssignCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which element type to use when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base event runs first, so plain DataTable.RowChanged subscribers see the change
            ''' before typed subscribers do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Testing the backing field skips allocating event arguments when nothing is
                ' subscribed; e.Action passes through unchanged, for example Add or Change.
                If (Not (Me._Limit_FundGrpAssignCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpAssignCalsavoRowChanged(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed to the row, so a handler that throws here
            ''' cancels the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_FundGrpAssignCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpAssignCalsavoRowChanging(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row's state is Deleted, so handlers should not read its current
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleted(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleting(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it Deleted, so no
            ''' pending delete remains for a later update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this through the XmlSchemaProvider attribute to get the
            ''' table's schema type and to make sure the DataSet schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and the complete schema; none of
                ' the caller's data is involved.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' The first wildcard admits zero or more elements from the XML Schema namespace
                ' (an inline schema); Decimal.MaxValue stands for unbounded.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, which is the form
                ' that carries the table's rows.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the typed table name, so a
                ' reader can tie the payload back to this class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_FundGrpAssignCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is added even though only one table is described,
                ' because the table's type lives inside that schema.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are compared; if none exist, the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each candidate is then
                        ' written to s2 and compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused, so it is emptied before each candidate is written;
                            ' otherwise leftover bytes would make the lengths differ.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are required before the byte loop. For example, 1200
                            ' versus 1201 bytes skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance both streams, so a mismatch at byte
                                ' 40 leaves Position at 41 and ends the loop early.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already registered and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached only when no identical schema was found, so xs gains this DataSet's
                ' schema exactly once per call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_FundGrpCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_FundGrpCalsavoRow)
            
            ''' <summary>
            ''' Cached column references, set by InitClass or InitVars and returned by the typed
            ''' column properties.
            ''' </summary>
            Private columnqFundGrpCode As DataColumn
            
            Private columnFundGrpName As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds a fresh, empty table under its fixed name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_FundGrpCalsavo"
                ' BeginInit and EndInit bracket schema construction, so constraint and expression
                ' setup is deferred until all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but not its columns;
            ''' table.DataSet must not be Nothing, because it is read for comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are set only when they differ from the
                ' DataSet's, so values the table would inherit stay inherited rather than fixed.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and capacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and data from the serialization stream.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Restored columns are new objects, so the cached fields are bound to them by
                ' name.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpNameColumn() As DataColumn
                Get
                    Return Me.columnFundGrpName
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
            
            ''' <summary>
            ''' Gives the same value as Rows.Count; the Browsable(false) attribute hides it from
            ''' design-time property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes rows by position and casts each to the typed row; an index outside 0 to
            ''' Count-1 throws IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpCalsavoRow
                Get
                    Return CType(Me.Rows(index),_Limit_FundGrpCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, which hand subscribers rows of this
            ''' table's row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowChanging As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowChanged As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowDeleting As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowDeleted As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row created by this table's NewRow; key and null rules are enforced at
            ''' this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are assigned by position in the order group code, name, date, user, so
            ''' that order must match the table's column order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_FundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal KeyInDate As DateTime, ByVal KeyInBy As String) As _Limit_FundGrpCalsavoRow
                Dim row As _Limit_FundGrpCalsavoRow = CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, KeyInDate, KeyInBy}
                row.ItemArray = columnValuesArray
                Me.Rows.Add(row)
                Return row
            End Function
            
            ''' <summary>
            ''' Passes a one-value key, so this lookup only works while the primary key is the
            ''' single group-code column; it returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As _Limit_FundGrpCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundGrpCode}),_Limit_FundGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' As with the other table, the clone's cached column fields are rebound to its own
            ''' columns after the base copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_FundGrpCalsavoDataTable = CType(MyBase.Clone,_Limit_FundGrpCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets Clone and other base-class copies produce this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_FundGrpCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached field to its column by name; a column missing from the collection
            ''' leaves its field as Nothing, and its typed property then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnFundGrpName = MyBase.Columns("FundGrpName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
