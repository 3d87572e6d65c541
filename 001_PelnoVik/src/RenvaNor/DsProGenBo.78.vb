' Defines strongly typed ADO.NET table classes nested inside the DsProGenBo DataSet. The first
' table is keyed on ValueDate, ExtFundCode and ExtStockCode and carries three more codes and a
' decimal value; the second is a wide table whose columns are exposed through read-only DataColumn
' properties. InitClass builds each table's columns and constraints, and InitVars looks the cached
' column fields up again by name after cloning or deserialization, so the fields keep pointing at
' the table's own columns. Row add, find and remove wrap the base Rows collection, and the OnRow
' overrides call the base first and then raise typed events carrying the row cast to its typed
' class. GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema
' to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.ComponentModel

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base handlers run and before the row is
            ''' removed, and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened. It is not raised when no
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewBoAAAPHMTempTrnRow on this same table. The base
            ''' collection rejects a row that already belongs to a table, and it throws
            ''' ConstraintException when the three-part key repeats an existing row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
                ' NewRow builds the row through NewRowFromBuilder, which is why this cast to the
                ' typed row succeeds.
                Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
                ' ItemArray assigns values by position, so this order must match the column order
                ' set up in InitClass: ValueDate, the three Ext and q codes in turn, then ExtUFV.
                ' If the columns are reordered, the values land in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
                ' Each value is checked against its column as it is assigned. For example, a
                ' 16-character qFundCode exceeds its MaxLength of 15 and fails here, before the
                ' row is added.
                rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
                ' Adding enforces Constraint1, so a second row with the same ValueDate,
                ' ExtFundCode and ExtStockCode throws instead of being stored. The new row is
                ' returned so callers can keep editing it.
                Me.Rows.Add(rowBoAAAPHMTempTrnRow)
                Return rowBoAAAPHMTempTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
                ' Find searches on the primary key made by Constraint1, so the three values must
                ' be passed in key order. When no row matches, Find returns Nothing, and the cast
                ' passes that through.
                Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance.
                ' InitVars then looks the clone's own columns up by name, so its typed fields
                ' refer to the clone's columns and not to this table's.
                Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base Clone and Copy logic, so copies come back as this typed class
                ' rather than as a plain DataTable.
                Return New BoAAAPHMTempTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. If the columns collection lacks that name, the
                ' indexer yields Nothing and the matching field stays Nothing, so the names here
                ' must match those created in InitClass.
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positional order that
                ' AddBoAAAPHMTempTrnRow relies on when it assigns ItemArray.
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                ' The True argument makes this unique constraint the table's PrimaryKey, which is
                ' what FindByValueDateExtFundCodeExtStockCode searches on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
                ' Every one of the seven columns rejects DBNull, so a row cannot be added with any
                ' field left unset. The string columns also get length limits of 50, 15 or 20
                ' characters.
                Me.columnValueDate.AllowDBNull = false
                Me.columnExtFundCode.AllowDBNull = false
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.AllowDBNull = false
                Me.columnExtStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnExtUFV.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
                ' Creates a detached typed row with the table's schema. It is not part of Rows
                ' until it is passed to AddBoAAAPHMTempTrnRow.
                Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row this table creates is a
                ' BoAAAPHMTempTrnRow.
                Return New BoAAAPHMTempTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it needs
                ' arrays of this table's rows.
                Return GetType(BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged subscribers are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The event's hidden backing delegate is Nothing while no handler is attached, so
                ' no event-args object is built in that case.
                If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for the change-in-progress notification. A typed Changing handler
                ' that throws aborts the change, just as a base handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern after a delete. The row passed along is already in the Deleted
                ' state, so reading its current values from a handler throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same pattern before a delete. The row still holds its values while the typed
                ' handlers run.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no pending
                ' deletion is left for a data adapter to send, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for: a sequence of
                ' wildcard elements, plus two fixed attributes naming the DataSet namespace and
                ' this table's type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MaxOccurs set to Decimal.MaxValue marks the XML Schema wildcard as unbounded,
                ' and MinOccurs 0 makes it optional.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must occur at least once. Lax processing validates content
                ' only where a schema for it is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Records the typed table's class name so a reader can map the element back to
                ' this table type.
                attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema for the same target namespace may already be in the set, for example
                ' when another typed table of this DataSet was described first. The comparison
                ' below avoids adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' then compared against it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate, so bytes left over from a longer
                            ' earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding the schema again, and the Finally block
                                ' still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well as on normal exit, so both memory
                        ' streams are released either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched byte for byte.
                ' For example, if two table types are described against one set, the first call
                ' adds the schema and the second finds the identical copy and returns at the
                ' comparison above.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, one per column. The public Column
            ''' properties return them, so they must be set before those properties are used.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnLastValueDate As DataColumn
            
            Private columnNAV As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnAccMV As DataColumn
            
            Private columnCapital As DataColumn
            
            Private columnIncomeWDL As DataColumn
            
            Private columnLVNAV As DataColumn
            
            Private columnLVCapital As DataColumn
            
            Private columnTWRR As DataColumn
            
            Private columnNetTWRR As DataColumn
            
            Private columnTWRRPrice As DataColumn
            
            Private columnExpenses As DataColumn
            
            Private columnImpExp As DataColumn
            
            Private columnEAV As DataColumn
            
            Private columnEVG As DataColumn
            
            Private columnEAVLst As DataColumn
            
            Private columnEAVTWRRPrice As DataColumn
            
            Private columnBAV As DataColumn
            
            Private columnBVG As DataColumn
            
            Private columnBAVLst As DataColumn
            
            Private columnBAVTWRRPrice As DataColumn
            
            Private columnCAV As DataColumn
            
            Private columnCVG As DataColumn
            
            Private columnCAVLst As DataColumn
            
            Private columnCAVTWRRPrice As DataColumn
            
            Private columnDAV As DataColumn
            
            Private columnDVG As DataColumn
            
            Private columnDAVLst As DataColumn
            
            Private columnDAVTWRRPrice As DataColumn
            
            Private columnNetTWRRPrice As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass builds the columns.
                Me.TableName = "LorvoVexNavTwrrHst"
                ' BeginInit and EndInit bracket column creation so the table's setup is applied
                ' together once InitClass finishes.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table without copying its columns
                ' or rows. The source table must belong to a DataSet, because its DataSet
                ' properties are read without a null check.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only where the source table overrides its DataSet's value.
                ' Where the two agree, this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the typed fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns the cached field, which is Nothing if the table was built without
                    ' InitClass or InitVars running.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    ' Like the other Column properties, this lets callers reach the DataColumn
                    ' directly, for example to read its DataType or bind to it, without looking it
                    ' up by name.
                    Return Me.columnNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccMVColumn() As DataColumn
                Get
                    Return Me.columnAccMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncomeWDLColumn() As DataColumn
                Get
                    Return Me.columnIncomeWDL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVNAVColumn() As DataColumn
                Get
                    Return Me.columnLVNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVCapitalColumn() As DataColumn
                Get
                    Return Me.columnLVCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRColumn() As DataColumn
                Get
                    ' TWRR, NetTWRR and TWRRPrice are separate columns, each with its own
                    ' property, so code should not treat one as derived from another on the
                    ' evidence of this table alone.
                    Return Me.columnTWRR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRColumn() As DataColumn
                Get
                    Return Me.columnNetTWRR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpensesColumn() As DataColumn
                Get
                    Return Me.columnExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ImpExpColumn() As DataColumn
                Get
                    Return Me.columnImpExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVColumn() As DataColumn
                Get
                    ' The EAV, EVG, EAVLst and EAVTWRRPrice columns form a group. The same
                    ' four-column pattern repeats below with the B, C and D prefixes.
                    Return Me.columnEAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EVGColumn() As DataColumn
                Get
                    Return Me.columnEVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVLstColumn() As DataColumn
                Get
                    Return Me.columnEAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnEAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVColumn() As DataColumn
                Get
                    ' Start of the B-prefixed group, which mirrors the E-prefixed group column for
                    ' column.
                    Return Me.columnBAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BVGColumn() As DataColumn
                Get
                    Return Me.columnBVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVLstColumn() As DataColumn
                Get
                    Return Me.columnBAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnBAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVColumn() As DataColumn
                Get
                    ' Start of the C-prefixed group, which follows the same four-column layout.
                    Return Me.columnCAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CVGColumn() As DataColumn
                Get
                    Return Me.columnCVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVLstColumn() As DataColumn
                Get
                    Return Me.columnCAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnCAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVColumn() As DataColumn
                Get
                    ' Start of the D-prefixed group, the last of the four repeating groups.
                    Return Me.columnDAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DVGColumn() As DataColumn
                Get
                    Return Me.columnDVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVLstColumn() As DataColumn
                Get
                    Return Me.columnDAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnDAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRPriceColumn() As DataColumn
                Get
                    ' NetTWRRPrice is exposed separately from TWRRPrice and the four per-group
                    ' TWRRPrice columns.
                    Return Me.columnNetTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate closes the set of exposed column properties. The KeyInBy column
                    ' field is declared above, but no accessor for it appears in this class.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
