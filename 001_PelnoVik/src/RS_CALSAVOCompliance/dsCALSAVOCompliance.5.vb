' Defines typed DataTables for a typed DataSet. One table holds a tenor per fund code and product
' type, keyed on those two columns; the other holds a user id, an asset class, threshold and limit
' values, a check level and audit columns. NewRow routes through NewRowFromBuilder, so every row
' is of the typed row class; rows are then filled and added to Rows, where the key and column
' rules are enforced. Column fields are filled by InitClass when columns are created and by
' InitVars when a table is cloned or deserialized. Base row events are forwarded as typed events,
' and GetTypedTableSchema describes a table for XML serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_TenorLimitCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base table's own RowDeleting handling; handlers
            ''' receive the typed row and the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowDeleting As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base table has marked the row deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowDeleted As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already filled. A duplicate key throws
            ''' ConstraintException, and a required column left null throws NoNullAllowedException
            ''' when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
                ' The row must come from New_Limit_TenorLimitCalsavoRow on this table. A row that
                ' already belongs to a table throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step. The values are assigned by position, so their
            ''' order must match the column order created in InitClass: fund code, product type,
            ''' tenor, active flag, key-in date, key-in by.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_TenorLimitCalsavoRow(ByVal qFundCode As String, ByVal qProductType As String, ByVal Tenor As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TenorLimitCalsavoRow
                Dim row_Limit_TenorLimitCalsavoRow As _Limit_TenorLimitCalsavoRow = CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qProductType, Tenor, ActiveFlag, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type; a value that
                ' cannot convert raises an exception here, before the row is added.
                row_Limit_TenorLimitCalsavoRow.ItemArray = columnValuesArray
                ' Adding runs the primary key and non-null checks. A second row with the same fund
                ' code and product type throws ConstraintException, and the new row stays
                ' detached.
                Me.Rows.Add(row_Limit_TenorLimitCalsavoRow)
                ' The returned row is the attached row, so later edits to it change the table
                ' directly.
                Return row_Limit_TenorLimitCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by the primary key set in InitClass. Pass the values in key order,
            ''' fund code first; the result is Nothing when no row matches, so callers must check
            ''' it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqProductType(ByVal qFundCode As String, ByVal qProductType As String) As _Limit_TenorLimitCalsavoRow
                ' Rows.Find needs a primary key, which here is the two-column UniqueConstraint
                ' created with its primary-key flag set. Matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qProductType}),_Limit_TenorLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's schema, not its rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates the new table through CreateInstance, which is why the cast
                ' to this type succeeds.
                Dim cln As _Limit_TenorLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TenorLimitCalsavoDataTable)
                ' Rebinds the column fields to the columns the clone actually holds, so its typed
                ' accessors refer to its own columns and not to another table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same type, as Clone
            ''' does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_TenorLimitCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name instead of creating them, for tables whose columns already
            ''' exist. A name that is not found leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in the order that the value-array Add overload relies on, then
            ''' applies the key and the column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Element mapping writes each column as a child element, not an attribute, when
                ' the table is saved as XML.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the primary key, so the two columns
                ' together must be unique and Find depends on it. For example, F1/AB and F1/CD are
                ' two valid rows, but a second F1/AB row is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqProductType}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes are limited to 15 characters; a longer string is rejected when it is
                ' set on a row.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                ' Product types are limited to 3 characters, so a value such as ABCD is rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnTenor.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy holds up to 50 characters. Like every column in this table, it may not
                ' be null.
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns that is not yet in Rows; fill it,
            ''' then pass it to Add_Limit_TenorLimitCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_TenorLimitCalsavoRow() As _Limit_TenorLimitCalsavoRow
                Return CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow builds its rows through this method, which is why the CType casts to
                ' _Limit_TenorLimitCalsavoRow succeed.
                Return New _Limit_TenorLimitCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it produces.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_TenorLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The four overrides below share one pattern. The base handler runs first, so the
            ''' untyped event fires, and then the typed event is raised with the row cast to the
            ''' typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, so no event
                ' object is built when nobody listens.
                If (Not (Me._Limit_TenorLimitCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TenorLimitCalsavoRowChanged(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied; an exception thrown by a handler of either
                ' event propagates to the code making the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_TenorLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TenorLimitCalsavoRowChanging(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Handlers receive a row already marked deleted, so reading its current values
                ' throws; use the Original row version to read them.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_TenorLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TenorLimitCalsavoRowDeleted(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs while the row can still be read normally, before it is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_TenorLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TenorLimitCalsavoRowDeleting(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deleted
            ''' row is left to pass to a data source, unlike calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema for this table type through the class's XmlSchemaProvider
            ''' attribute, and makes sure the whole DataSet schema is in the given set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance supplies the namespace and the full schema that are used
                ' below.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' First particle: zero or more elements from the XML Schema namespace, processed
                ' laxly so that content not in the set is tolerated.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded maxOccurs is written in this schema object
                ' model.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the DataSet diffgram namespace, which
                ' carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes record the DataSet namespace and this table type's name,
                ' so a reader can map the XML back to the typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_TenorLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already has schemas for this target namespace, the DataSet schema is
                ' added only when none of them is byte-for-byte the same.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once; each candidate is written into s2
                        ' for the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 keeps a shorter candidate from being compared against
                            ' bytes left over from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a quick filter before any bytes are compared. For
                            ' example, 1200 bytes against 1180 is skipped at once, while two
                            ' 1200-byte schemas are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first byte that differs. Both
                                ' streams advance together, so reaching the end means every byte
                                ' matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already in the set, so return without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing both streams in Finally covers the early Return inside the loop
                        ' as well as exceptions thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no existing schema matched. In the second
                ' case the set ends up with more than one schema for the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_TransactionLimitCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' These fields hold the table's columns, and the typed accessors below return them.
            ''' </summary>
            Private columnqUserID As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnType As DataColumn
            
            Private columnThreshold As DataColumn
            
            Private columnTransactionLimit As DataColumn
            
            Private columnAdditionalLimit As DataColumn
            
            Private columnCheckLevel As DataColumn
            
            Private columnActiveFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its fixed name. BeginInit and EndInit bracket InitClass
            ''' so that its columns and rules are applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_TransactionLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating columns. The
            ''' source must belong to a DataSet, because that DataSet's settings are always read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's, so a setting the source inherited stays inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString.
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
            ''' Deserialization constructor: the base restores the table from the serialized data,
            ''' and then InitVars runs so the column fields are set from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The accessors return the column fields, which stay Nothing until InitClass or
            ''' InitVars has set them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUserIDColumn() As DataColumn
                Get
                    Return Me.columnqUserID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdColumn() As DataColumn
                Get
                    Return Me.columnThreshold
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionLimitColumn() As DataColumn
                Get
                    Return Me.columnTransactionLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdditionalLimitColumn() As DataColumn
                Get
                    Return Me.columnAdditionalLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckLevelColumn() As DataColumn
                Get
                    Return Me.columnCheckLevel
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As DataColumn
                Get
                    Return Me.columnActiveFlag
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
            ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
            ''' been accepted.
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
            ''' Positional access: an index outside 0 to Count-1 throws IndexOutOfRangeException,
            ''' and rows marked Deleted are returned as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_TransactionLimitCalsavoRow
                Get
                    Return CType(Me.Rows(index),_Limit_TransactionLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed change events; each handler receives the row as
            ''' _Limit_TransactionLimitCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowChanging As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowChanged As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleting As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
