' Defines typed in-memory tables for the dsCALSAVOAccounting DataSet. BoAAAGLChartCalsavoDataTable
' holds one row per qGLCode: InitClass builds its fourteen columns and primary key, and InitVars
' rebinds the column fields after cloning. Its add, find, new-row and remove methods wrap the
' untyped Rows collection, and its On* overrides re-raise each row change as a typed event.
' GetTypedTableSchema publishes the table's XML schema and adds the DataSet schema to the caller's
' set only once. paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable offers the same
' constructors, column accessors, indexer and events for the
' paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class BoAAAGLChartCalsavoDataTable
        Inherits TypedTableBase(Of BoAAAGLChartCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base DataTable has handled the deletion, with the
        ''' deleted row cast to BoAAAGLChartCalsavoRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLChartCalsavoRowDeleted As BoAAAGLChartCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewBoAAAGLChartCalsavoRow, or a detached row of this type. A row
        ''' whose qGLCode is already present is rejected by the primary-key constraint, and a row
        ''' whose non-null columns are still DBNull is rejected as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one step and returns it so the caller can keep a reference to
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAGLChartCalsavoRow(ByVal qGLCode As String, ByVal MapGL As String, ByVal Description As String, ByVal ValuationGL As Boolean, ByVal TBType As String, ByVal qRptGrpID As String, ByVal qRptGrp1ID As String, ByVal qRptGrp2ID As String, ByVal CashFlag As Short, ByVal BlockFlag As Short, ByVal ExpFlag As Short, ByVal UPRelatedGL As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGLChartCalsavoRow
            Dim rowBoAAAGLChartCalsavoRow As BoAAAGLChartCalsavoRow = CType(Me.NewRow,BoAAAGLChartCalsavoRow)
            ' The array order must match the order in which InitClass adds the columns, since
            ' ItemArray assigns by position. For example, swapping MapGL and Description here
            ' would store each value under the other column.
            Dim columnValuesArray() As Object = New Object() {qGLCode, MapGL, Description, ValuationGL, TBType, qRptGrpID, qRptGrp1ID, qRptGrp2ID, CashFlag, BlockFlag, ExpFlag, UPRelatedGL, KeyInDate, KeyInBy}
            ' Column rules are checked as the values are assigned. A 7-character qGLCode fails
            ' here because that column's MaxLength is 6, and the row is then never added.
            rowBoAAAGLChartCalsavoRow.ItemArray = columnValuesArray
            ' The unique primary key on qGLCode is enforced here, so adding a second row with the
            ' same qGLCode throws and leaves the table unchanged.
            Me.Rows.Add(rowBoAAAGLChartCalsavoRow)
            Return rowBoAAAGLChartCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary-key value and returns Nothing when no row has that
        ''' qGLCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqGLCode(ByVal qGLCode As String) As BoAAAGLChartCalsavoRow
            ' Rows.Find searches on the table's primary key, which is set to qGLCode by the
            ' constraint added in InitClass.
            Return CType(Me.Rows.Find(New Object() {qGLCode}),BoAAAGLChartCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without its rows and returns the copy typed as this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAAGLChartCalsavoDataTable = CType(MyBase.Clone,BoAAAGLChartCalsavoDataTable)
            ' Points the clone's column fields at the clone's own columns, so the typed column
            ' properties on the clone do not refer to columns of this table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new empty instance, for example during
        ''' Clone, so the copy keeps this typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New BoAAAGLChartCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the existing column of the same name. It is needed whenever
        ''' the columns already exist without InitClass having run, as after Clone. A column missing
        ''' by name leaves its field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqGLCode = MyBase.Columns("qGLCode")
            Me.columnMapGL = MyBase.Columns("MapGL")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnValuationGL = MyBase.Columns("ValuationGL")
            Me.columnTBType = MyBase.Columns("TBType")
            Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
            Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
            Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
            Me.columnCashFlag = MyBase.Columns("CashFlag")
            Me.columnBlockFlag = MyBase.Columns("BlockFlag")
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnUPRelatedGL = MyBase.Columns("UPRelatedGL")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates the schema in a fixed order: the order of the Columns.Add calls sets each
        ''' column's position, and AddBoAAAGLChartCalsavoRow depends on that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqGLCode = New DataColumn("qGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqGLCode)
            Me.columnMapGL = New DataColumn("MapGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapGL)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnValuationGL = New DataColumn("ValuationGL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationGL)
            Me.columnTBType = New DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBType)
            Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp1ID)
            Me.columnqRptGrp2ID = New DataColumn("qRptGrp2ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp2ID)
            Me.columnCashFlag = New DataColumn("CashFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            Me.columnBlockFlag = New DataColumn("BlockFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockFlag)
            Me.columnExpFlag = New DataColumn("ExpFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnUPRelatedGL = New DataColumn("UPRelatedGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPRelatedGL)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByqGLCode and Rows.Find require.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqGLCode}, true))
            ' Every column of this table disallows DBNull, so a row can only be added once all
            ' fourteen values have been set.
            Me.columnqGLCode.AllowDBNull = false
            Me.columnqGLCode.Unique = true
            ' MaxLength applies only to the String columns. The Boolean, Short and Date columns
            ' below carry no length limit, and UPRelatedGL shares the 6-character limit of
            ' qGLCode.
            Me.columnqGLCode.MaxLength = 6
            Me.columnMapGL.AllowDBNull = false
            Me.columnMapGL.MaxLength = 16
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnValuationGL.AllowDBNull = false
            Me.columnTBType.AllowDBNull = false
            Me.columnTBType.MaxLength = 3
            Me.columnqRptGrpID.AllowDBNull = false
            Me.columnqRptGrpID.MaxLength = 10
            Me.columnqRptGrp1ID.AllowDBNull = false
            Me.columnqRptGrp1ID.MaxLength = 10
            Me.columnqRptGrp2ID.AllowDBNull = false
            Me.columnqRptGrp2ID.MaxLength = 10
            Me.columnCashFlag.AllowDBNull = false
            Me.columnBlockFlag.AllowDBNull = false
            Me.columnExpFlag.AllowDBNull = false
            Me.columnUPRelatedGL.AllowDBNull = false
            Me.columnUPRelatedGL.MaxLength = 6
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAGLChartCalsavoRow() As BoAAAGLChartCalsavoRow
            ' The returned row is detached. It joins the table only when it is passed to
            ' AddBoAAAGLChartCalsavoRow.
            Return CType(Me.NewRow,BoAAAGLChartCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds rows through this method. The casts to BoAAAGLChartCalsavoRow in the add
            ' and new-row methods depend on it.
            Return New BoAAAGLChartCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAGLChartCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Calls the base method first so the standard RowChanged event fires before the typed one.
        ''' The cast holds because NewRowFromBuilder creates every row of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BoAAAGLChartCalsavoRowChanged(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. A handler that throws here stops the change, so it
        ''' never reaches OnRowChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BoAAAGLChartCalsavoRowChanging(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The typed Deleted event carries the row after deletion, so its values can no longer be
        ''' read in the Current version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BoAAAGLChartCalsavoRowDeleted(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, while its current values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BoAAAGLChartCalsavoRowDeleting(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, leaving the row detached. No
        ''' pending deletion remains for a later save, unlike calling Delete on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table, as named by the XmlSchemaProvider
        ''' attribute. The returned type allows any XML Schema content plus one diffgram element and
        ''' is tagged with the DataSet namespace and the table type name. As a side effect, it adds
        ''' the DataSet's schema to xs unless an identical schema is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is created only to read its Namespace and its serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue lets the schema section appear
            ' any number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. Its MaxOccurs keeps the default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAGLChartCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schemas in xs are compared by their serialized bytes rather than by object identity,
            ' because two schema objects with the same content are different instances.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas sharing the DataSet schema's target namespace can be duplicates, so the
            ' byte comparison runs only when xs already holds that namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and compared against each
                    ' candidate written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps bytes from a longer earlier
                        ' candidate from remaining after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal byte length are compared byte by byte. For
                        ' example, a 900-byte candidate is skipped at once against a 1,000-byte
                        ' DataSet schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one byte per check, and the loop
                            ' stops at the end of s1 or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the schema is treated as already
                            ' present, so the method returns without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return above, so both memory streams
                    ' are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
        Inherits TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
        
        ''' <summary>
        ''' Creates an empty table with its columns and the table name used for lookups and XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity"
            ' InitClass runs between BeginInit and EndInit, so the schema it builds is applied as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and capacity settings from an untyped table, but no columns or rows. The
        ''' table must belong to a DataSet, because its DataSet's settings are read below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' Deserialization constructor. The base constructor restores the columns and data from
        ''' info.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' The columns come from the serialized data rather than from InitClass, so the column
            ' fields must be bound to them here by name.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the bound qBankAccNo column, which can be used by name-independent code such as
        ''' row value access or sorting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this row count from property grids. It always equals Rows.Count.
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
        ''' The cast succeeds for rows this table creates. An index outside 0 to Count minus 1
        ''' throws from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Fires before a row of this table is changed, mirroring the typed events of
        ''' BoAAAGLChartCalsavoDataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
