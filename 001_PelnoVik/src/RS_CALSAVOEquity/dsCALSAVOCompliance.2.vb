' Defines part of a typed DataSet with two nested tables: one keyed by a fund group code and one
' keyed by the combination of stock code, limit type and attribute, each row also carrying who
' keyed it in and when. Each table creates its columns and constraints in InitClass and keeps
' references to those columns in private fields. InitVars looks those columns up again by name
' after cloning or deserialization. Base DataTable row notifications are passed through the On*
' overrides and raised again as typed events. GetTypedTableSchema describes a table for XML
' serialization and adds the dataset schema to a shared schema set unless a byte comparison finds
' an equal copy already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_FundGrpCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_FundGrpCalsavoRow)
            
            ''' <summary>
            ''' Creates the four fund group columns in the order qFundGrpCode, FundGrpName,
            ''' KeyInDate, KeyInBy, then applies the key, null and length rules; that column order
            ''' is the order ItemArray values map to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnFundGrpName = New DataColumn("FundGrpName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpName)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True as isPrimaryKey makes qFundGrpCode the table's primary key, so
                ' Rows.Find can search by it and adding a second row with the same code throws a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode}, true))
                Me.columnqFundGrpCode.AllowDBNull = false
                Me.columnqFundGrpCode.Unique = true
                ' A string longer than 15 characters assigned to this column is rejected with an
                ' ArgumentException at assignment time, not later at save time.
                Me.columnqFundGrpCode.MaxLength = 15
                Me.columnFundGrpName.AllowDBNull = false
                Me.columnFundGrpName.MaxLength = 100
                ' KeyInDate has no MaxLength because it is a DateTime column; only the null rule
                ' applies.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_FundGrpCalsavoRow() As _Limit_FundGrpCalsavoRow
                ' NewRow goes through NewRowFromBuilder below, which is why the cast to the typed
                ' row cannot fail; the row is detached until it is added to Rows.
                Return CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this hook, so every row created by this table is a
                ' _Limit_FundGrpCalsavoRow.
                Return New _Limit_FundGrpCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds arrays of rows, for example from
                ' Select.
                Return GetType(_Limit_FundGrpCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers attached to the plain DataTable
                ' RowChanged event run before the typed event.
                MyBase.OnRowChanged(e)
                ' The event field is Nothing when no handler is attached, and checking it avoids
                ' building the typed event argument for no listener.
                If (Not (Me._Limit_FundGrpCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowChanged(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed, so a typed handler that throws
                ' here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_FundGrpCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowChanging(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, and reading its current
                ' values throws DeletedRowInaccessibleException; handlers must use
                ' original-version values.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_FundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowDeleted(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Unlike OnRowDeleted, this runs while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_FundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowDeleting(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
                ' Rows.Remove takes the row out entirely, so it leaves no Deleted-state row behind
                ' for a later update to act on, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for the table: any number of inline XML Schema elements
            ''' followed by one required diffgram element, plus fixed namespace and tableTypeName
            ''' attributes. As a side effect, it makes sure xs holds the dataset's schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or any number of schema
                ' elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_FundGrpCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is present, the comparison is skipped
                ' and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate with the
                        ' same target namespace is written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from remaining after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads a byte from each stream on every test and stops
                                ' at the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match; the type is returned
                                ' without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no schema used the namespace or when no candidate
                ' matched; the schema is then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_StockAttributeDataTable
            Inherits TypedTableBase(Of _Limit_StockAttributeRow)
            
            ''' <summary>
            ''' These column fields are set by InitClass when the table is built and set again by
            ''' InitVars after Clone or deserialization; the typed column properties return them.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnLimitType As DataColumn
            
            Private columnAttribute As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Sets the table name before building columns, and wraps InitClass in
            ''' BeginInit/EndInit so the table is in initialization mode while its columns and
            ''' constraints are set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_StockAttribute"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns itself.
            ''' table.DataSet must not be Nothing, because each comparison reads a setting from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so in the usual case the table keeps inheriting the dataset's
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString rather than by object
                ' reference.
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then points the column fields at them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As DataColumn
                Get
                    Return Me.columnAttribute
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
            ''' Browsable(False) hides Count from designer property grids; the value is the number
            ''' of rows in Rows, Deleted-state rows included.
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
            ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_StockAttributeRow
                Get
                    Return CType(Me.Rows(index),_Limit_StockAttributeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three that follow are raised only from the OnRowChanging,
            ''' OnRowChanged, OnRowDeleting and OnRowDeleted overrides below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowChanging As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowChanged As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowDeleting As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowDeleted As _Limit_StockAttributeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example through
            ''' New_Limit_StockAttributeRow; a row that already belongs to a table is rejected with
            ''' an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in InitClass's column order. For example, ("ABC",
            ''' "MAX", "X", a date, "user") fills qStockCode, LimitType, Attribute, KeyInDate and
            ''' KeyInBy. A duplicate key triple fails at Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_StockAttributeRow(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_StockAttributeRow
                Dim row_Limit_StockAttributeRow As _Limit_StockAttributeRow = CType(Me.NewRow,_Limit_StockAttributeRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, LimitType, Attribute, KeyInDate, KeyInBy}
                row_Limit_StockAttributeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_StockAttributeRow)
                Return row_Limit_StockAttributeRow
            End Function
            
            ''' <summary>
            ''' Searches by the composite primary key in key order. For example, ("ABC", "MAX", "X")
            ''' returns that row, or Nothing if no row has exactly that triple.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeLimitTypeAttribute(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String) As _Limit_StockAttributeRow
                Return CType(Me.Rows.Find(New Object() {qStockCode, LimitType, Attribute}),_Limit_StockAttributeRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no rows into an instance from CreateInstance.
            ''' InitVars then points the cached column fields at the clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_StockAttributeDataTable = CType(MyBase.Clone,_Limit_StockAttributeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this override when it needs a new table, so clones and copies
            ''' stay _Limit_StockAttributeDataTable instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_StockAttributeDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up columns by name. A missing name leaves its field as Nothing, and any typed
            ''' accessor that uses that field then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the five stock attribute columns in the order the typed Add and Find methods
            ''' depend on, then applies key, null and length rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnLimitType = New DataColumn("LimitType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnAttribute = New DataColumn("Attribute", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The key spans three columns, so only the combination must be unique. For
                ' example, ("ABC", "MAX", "X") and ("ABC", "MAX", "Y") can coexist, but a second
                ' ("ABC", "MAX", "X") throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnLimitType, Me.columnAttribute}, true))
                Me.columnqStockCode.AllowDBNull = false
                ' Each string column here has a 50-character limit, enforced when a value is
                ' assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnLimitType.AllowDBNull = false
                Me.columnLimitType.MaxLength = 50
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_StockAttributeRow() As _Limit_StockAttributeRow
                Return CType(Me.NewRow,_Limit_StockAttributeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base NewRow, so every row this table creates is a
                ' _Limit_StockAttributeRow.
                Return New _Limit_StockAttributeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Gives the base class the row type to use for typed row arrays.
                Return GetType(_Limit_StockAttributeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first; the typed RowChanged event follows only when a handler
                ' is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_StockAttributeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttributeRowChanged(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A typed handler that throws here cancels the pending change, as a handler on the
                ' base RowChanging event would.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_StockAttributeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttributeRowChanging(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row is already in the Deleted state here, so typed handlers can read only
                ' its original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_StockAttributeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttributeRowDeleted(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted, so its current values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_StockAttributeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttributeRowDeleting(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
                ' Removes the row entirely rather than marking it Deleted, so no pending deletion
                ' remains for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
