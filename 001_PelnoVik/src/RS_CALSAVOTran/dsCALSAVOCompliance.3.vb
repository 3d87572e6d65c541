' Defines two typed DataTable classes nested in the dsCALSAVOCompliance DataSet. In one, each row
' pairs a fund-group code with a fund code and is keyed on both. In the other, each row is keyed
' on the fund-group code alone and carries a group name. Each table either builds its columns once
' or, after Clone or deserialization, rebinds its column fields by name through InitVars, then
' offers typed add, find and indexer members that wrap the base Rows collection. Base row-change
' notifications are re-raised as typed events, and GetTypedTableSchema supplies the XML schema
' used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has processed a deletion, so the row
            ''' it carries is already in the Deleted state and reading its current column values
            ''' throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpAssignCalsavoRowDeleted As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add enforces the composite unique key and the non-null rules set in InitClass,
            ''' so a duplicate qFundGrpCode plus qFundCode pair or an unset column makes it throw
            ''' instead of adding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go into ItemArray by position, so their order must match the order InitClass
            ''' adds the columns: group code, fund code, date, user. For example, adding ("G1",
            ''' "F1", d, "u") twice fails on the second call with a ConstraintException. A code
            ''' longer than 15 characters is rejected when ItemArray is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_FundGrpAssignCalsavoRow(ByVal qFundGrpCode As String, ByVal qFundCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_FundGrpAssignCalsavoRow
                Dim row_Limit_FundGrpAssignCalsavoRow As _Limit_FundGrpAssignCalsavoRow = CType(Me.NewRow,_Limit_FundGrpAssignCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundGrpCode, qFundCode, KeyInDate, KeyInBy}
                row_Limit_FundGrpAssignCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_FundGrpAssignCalsavoRow)
                Return row_Limit_FundGrpAssignCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because the unique constraint in InitClass is also the primary
            ''' key, and the key values must be passed group first, then fund. Returns Nothing when
            ''' no row matches; string matching follows the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundGrpCodeqFundCode(ByVal qFundGrpCode As String, ByVal qFundCode As String) As _Limit_FundGrpAssignCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundGrpCode, qFundCode}),_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows and creates the new object through
            ''' CreateInstance. InitVars then points the column fields at the clone's own columns,
            ''' found by name, so the typed column members of the clone do not refer to another
            ''' table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_FundGrpAssignCalsavoDataTable = CType(MyBase.Clone,_Limit_FundGrpAssignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and copy operations produce this typed table rather than a plain
            ''' DataTable, which the CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_FundGrpAssignCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this two-column constraint the table's primary key as well
                ' as a uniqueness rule.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode, Me.columnqFundCode}, true))
                ' None of the four columns allows DBNull, and none has a default value, so every
                ' column must be set before a row is added. The 15-character limits apply only to
                ' the string columns.
                Me.columnqFundGrpCode.AllowDBNull = false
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
                ' The returned row is detached. It becomes part of the table only after it is
                ' passed to Add_Limit_FundGrpAssignCalsavoRow.
                Return CType(Me.NewRow,_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row the table creates is the typed row class.
            ''' The CType casts in the Add and find members depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _Limit_FundGrpAssignCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_FundGrpAssignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' typed ones. The field check only skips building the typed event arguments when
            ''' nobody listens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_FundGrpAssignCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpAssignCalsavoRowChanged(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: the base handler runs first, then the typed event fires
            ''' while the change is still pending.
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
            ''' Forwards the base deletion notice as the typed Deleted event, with the row already
            ''' in its Deleted state.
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
            ''' Fires while the row is still intact, so handlers here can still read its values,
            ''' unlike in the Deleted event.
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
            ''' Rows.Remove drops the row from the collection entirely instead of marking it
            ''' Deleted, so no pending delete remains for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the schema provider named on the table class. It describes the table as a
            ''' sequence of optional inline XSD elements followed by one diffgram element, with
            ''' fixed namespace and tableTypeName attributes. It also makes sure the caller's schema
            ''' set holds the DataSet's schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' The throwaway DataSet is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as "unbounded" here, so any number of schema elements
                ' may appear, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_FundGrpAssignCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for this target namespace, each one is written
                ' out and compared byte by byte with the DataSet's own schema. An identical match
                ' returns early so the same schema is not added twice. For example, lengths 812
                ' and 812 lead to a byte comparison, while 812 and 790 skip that candidate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Emptying s2 before each write keeps an earlier candidate's bytes
                            ' from mixing with the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1. Because the lengths were checked as
                                ' equal, reaching the end of s1 means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the Return inside the
                        ' loop leaves early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched byte for byte,
                ' so the DataSet schema is added before the type is returned.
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
            ''' These four fields back the column properties. They are filled when the table's
            ''' columns are created and refreshed by InitVars after Clone or deserialization.
            ''' </summary>
            Private columnqFundGrpCode As DataColumn
            
            Private columnFundGrpName As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_FundGrpCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn As DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpNameColumn As DataColumn
                Get
                    Return Me.columnFundGrpName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row at that position to the typed row, and throws for an index
            ''' outside 0 to Count minus 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpCalsavoRow
                Get
                    Return CType(Me.Rows(index),_Limit_FundGrpCalsavoRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowChanging As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowChanged As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowDeleting As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpCalsavoRowDeleted As _Limit_FundGrpCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add applies the table's constraints, so a row with a missing required value or
            ''' a key already in use is rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position: group code, group name, date, user. Swapping
            ''' arguments puts the values into the wrong columns or fails the Date conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_FundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_FundGrpCalsavoRow
                Dim row_Limit_FundGrpCalsavoRow As _Limit_FundGrpCalsavoRow = CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, KeyInDate, KeyInBy}
                row_Limit_FundGrpCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_FundGrpCalsavoRow)
                Return row_Limit_FundGrpCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key made of qFundGrpCode alone, and throws if the table
            ''' has no primary key. Returns Nothing when no row has that code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As _Limit_FundGrpCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundGrpCode}),_Limit_FundGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' As in the other table, InitVars rebinds the column fields to the clone's own columns
            ''' after the base copies the schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_FundGrpCalsavoDataTable = CType(MyBase.Clone,_Limit_FundGrpCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone create this typed table, which the CType in Clone requires.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_FundGrpCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the four column fields by name. A missing column name leaves its field as
            ''' Nothing.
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
