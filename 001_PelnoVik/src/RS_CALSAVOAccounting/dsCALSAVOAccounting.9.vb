' Defines two strongly typed tables nested in the accounting DataSet: one holds fee accrual types
' keyed by a unique qFeeType, each with debit and credit GL codes and account types, and the other
' holds group-3 reporting descriptions. Columns and constraints are built once in InitClass, and
' InitVars re-reads the cached column fields by name after cloning or deserialization, so the
' typed column accessors refer to the table's own columns. Rows are created through NewRow, which
' routes through NewRowFromBuilder to produce the typed row class, then attached with Rows.Add.
' Row notifications run the base handlers first and then raise the typed events.
' GetTypedTableSchema supplies the XML schema and skips adding the dataset schema when its byte
' comparison matches a schema already in the set.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' Returns the cached column field set by InitClass or InitVars; on an instance where
            ''' neither has run, the field still holds Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeFlag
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
            ''' Browsable(false) hides Count from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' Count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTypeCalsavoRow
                Get
                    ' The index is zero-based; a value outside 0 to Count - 1 makes Rows(index)
                    ' throw. The cast holds because every row of this table is created by
                    ' NewRowFromBuilder as the typed row class.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events carry the typed row and its DataRowAction and are raised by
            ''' the OnRow overrides below, each after the matching base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanging As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanged As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleting As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleted As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' The row must come from this table's NewLorvoVexFeeAccrualTypeCalsavoRow. A row that
                ' belongs to another table, or that is already added, makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTypeCalsavoRow(ByVal qFeeType As String, ByVal Description As String, ByVal JournalDesc As String, ByVal DebitGLCode As String, ByVal DebitAssetAccType As String, ByVal CreditGLCode As String, ByVal CreditAssetAccType As String, ByVal FeeFlag As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds; the row is detached until Rows.Add.
                Dim rowLorvoVexFeeAccrualTypeCalsavoRow As LorvoVexFeeAccrualTypeCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
                ' The ten values are matched to columns by position, so this order must stay equal
                ' to the order of columns added in InitClass, from qFeeType through KeyInBy.
                Dim columnValuesArray() As Object = New Object() {qFeeType, Description, JournalDesc, DebitGLCode, DebitAssetAccType, CreditGLCode, CreditAssetAccType, FeeFlag, KeyInDate, KeyInBy}
                ' ItemArray converts each value to its column's type, so FeeFlag lands as Short
                ' and KeyInDate as Date.
                rowLorvoVexFeeAccrualTypeCalsavoRow.ItemArray = columnValuesArray
                ' Rows.Add checks the column rules set in InitClass: a Nothing value in any
                ' non-null column, a string over its MaxLength such as a seven-character
                ' DebitGLCode, or a qFeeType already in the table makes it throw, and the row is
                ' then not added.
                Me.Rows.Add(rowLorvoVexFeeAccrualTypeCalsavoRow)
                ' The returned row is attached with RowState Added, so later edits to it go
                ' straight into the table.
                Return rowLorvoVexFeeAccrualTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFeeType(ByVal qFeeType As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' Rows.Find searches on the primary key, which InitClass sets to qFeeType through
                ' Constraint1; it returns Nothing when no row has that key, and the string
                ' comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFeeType}),LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the table's structure but not its rows, and it builds the
                ' new table through CreateInstance, so the cast to the typed table succeeds.
                Dim cln As LorvoVexFeeAccrualTypeCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTypeCalsavoDataTable)
                ' Without this call the clone's column fields would not be bound to the clone's
                ' own Columns collection, and the typed column accessors on it could return
                ' Nothing or the wrong columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this whenever it needs a fresh empty table of the same
                ' type, for example in Clone.
                Return New LorvoVexFeeAccrualTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing for a name that is not present, so each name here
                ' must match the one used in InitClass exactly or the matching accessor silently
                ' yields Nothing.
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnJournalDesc = MyBase.Columns("JournalDesc")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnDebitAssetAccType = MyBase.Columns("DebitAssetAccType")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnCreditAssetAccType = MyBase.Columns("CreditAssetAccType")
                Me.columnFeeFlag = MyBase.Columns("FeeFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the ItemArray order that
                ' AddLorvoVexFeeAccrualTypeCalsavoRow relies on.
                Me.columnqFeeType = New Global.System.Data.DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalDesc = New Global.System.Data.DataColumn("JournalDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalDesc)
                Me.columnDebitGLCode = New Global.System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnDebitAssetAccType = New Global.System.Data.DataColumn("DebitAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnCreditAssetAccType = New Global.System.Data.DataColumn("CreditAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                ' FeeFlag is the only Short column, so callers pass a Short rather than a Boolean.
                Me.columnFeeFlag = New Global.System.Data.DataColumn("FeeFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeFlag)
                ' KeyInDate holds a Date value, so a caller supplies the time of entry explicitly.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key on qFeeType,
                ' which FindByqFeeType depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFeeType}, true))
                ' From here each column is made non-null, and string columns get a character cap:
                ' for example a GL code holds at most six characters and an asset account type at
                ' most three.
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.Unique = true
                Me.columnqFeeType.MaxLength = 20
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalDesc.AllowDBNull = false
                ' Integer.MaxValue places no practical length cap on JournalDesc, unlike the other
                ' string columns.
                Me.columnJournalDesc.MaxLength = 2147483647
                Me.columnDebitGLCode.AllowDBNull = false
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnDebitAssetAccType.AllowDBNull = false
                Me.columnDebitAssetAccType.MaxLength = 3
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnCreditAssetAccType.AllowDBNull = false
                Me.columnCreditAssetAccType.MaxLength = 3
                Me.columnFeeFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTypeCalsavoRow() As LorvoVexFeeAccrualTypeCalsavoRow
                ' The returned row stays detached until it is passed to
                ' AddLorvoVexFeeAccrualTypeCalsavoRow.
                Return CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table supplies the builder and calls this for every new row, which is
                ' why casts from DataRow to the typed row hold throughout this class.
                Return New LorvoVexFeeAccrualTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type it stores, matching the type created in
                ' NewRowFromBuilder.
                Return GetType(LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event see the
                ' change before the typed event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanged(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging is raised before the change is committed; an exception thrown by a
                ' handler propagates to the code making the change.
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanging(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleted(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowDeleting is raised while the row still holds its current values, before it is
                ' marked Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleting(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no deletion is left for a later update to pick up; the row must
                ' belong to this table or Remove throws.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type wraps the table's content in two wildcard parts plus
                ' two fixed attributes that identify the dataset namespace and table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its full
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace; MaxOccurs
                ' is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a reader must see exactly this dataset's namespace on the
                ' element.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader map the element back to this typed
                ' table.
                attribute2.FixedValue = "LorvoVexFeeAccrualTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full dataset schema is the one that may be added to the schema set below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas under the same target namespace is a
                ' byte comparison needed to decide whether to skip adding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' is then serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes left from an
                            ' earlier, longer schema do not count toward the length comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for candidates that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition reads one byte from
                                ' each stream and advances both positions. With two 120-byte
                                ' schemas differing at the byte at offset 39, the scan stops with
                                ' s1.Position at 40, which is not 120, so that candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding the schema; the Finally block still closes both
                                ' streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate matched, so
                ' the dataset schema is added once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
            
            ''' <summary>
            ''' The table name is set before InitClass builds the columns, and BeginInit and EndInit
            ''' surround that setup so it is finished as one step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOFinGrouping3Calsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet; otherwise the new table keeps its own values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the cached column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp3IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the column field bound by InitClass or InitVars for the group-3 ID.
                    Return Me.columnqRptGrp3ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp3DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp3Desc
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As in the other table, Count includes rows marked Deleted until their
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping3CalsavoRow
                Get
                    ' The zero-based index must lie in 0 to Count - 1; the cast holds because rows
                    ' are created as the typed row class.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping3CalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
