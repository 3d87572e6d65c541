' Holds members of two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet,
' so callers work with typed rows and columns instead of raw DataRow and DataColumn objects. The
' first table has ten columns and is keyed on qFeeType. InitClass builds its columns and rules,
' and InitVars binds the column fields to columns that already exist, which Clone relies on. The
' typed add, find, remove and event members then route through the base DataTable. NewRow reaches
' NewRowFromBuilder, which is why every row can be cast to the typed row, and row changes come
' back through the OnRow overrides as typed events. The second table sets up its name, columns or
' copied settings in its constructors and exposes four column accessors with typed indexing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars assigned, so it is
            ''' Nothing until one of them has run on this instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeFlagColumn() As DataColumn
                Get
                    Return Me.columnFeeFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count. The Browsable attribute only keeps it out of
            ''' designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTypeCalsavoRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table a typed row. An index outside 0 to Count minus 1 fails in Rows(index)
                    ' before the cast.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTypeCalsavoRow)
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table. Adding it checks the not-null, length and unique rules from InitClass, so
                ' a duplicate qFeeType makes the call throw.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTypeCalsavoRow( _
                        ByVal qFeeType As String,  _
                        ByVal Description As String,  _
                        ByVal JournalDesc As String,  _
                        ByVal DebitGLCode As String,  _
                        ByVal DebitAssetAccType As String,  _
                        ByVal CreditGLCode As String,  _
                        ByVal CreditAssetAccType As String,  _
                        ByVal FeeFlag As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' The row starts out detached, so the table's constraints are not checked until
                ' Rows.Add below.
                Dim rowLorvoVexFeeAccrualTypeCalsavoRow As LorvoVexFeeAccrualTypeCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns by position. For example, FeeFlag is element 7 here
                ' and the eighth column added, so reordering either one would put values into the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qFeeType, Description, JournalDesc, DebitGLCode, DebitAssetAccType, CreditGLCode, CreditAssetAccType, FeeFlag, KeyInDate, KeyInBy}
                rowLorvoVexFeeAccrualTypeCalsavoRow.ItemArray = columnValuesArray
                ' Any rule broken by the values, such as a missing required value, an over-long
                ' string or a qFeeType already in the table, makes this call throw, and the row is
                ' not returned.
                Me.Rows.Add(rowLorvoVexFeeAccrualTypeCalsavoRow)
                Return rowLorvoVexFeeAccrualTypeCalsavoRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFeeType(ByVal qFeeType As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' Rows.Find searches the primary key that InitClass sets on qFeeType through
                ' Constraint1. It returns Nothing when no row has that key, so callers must check
                ' the result before using it.
                Return CType(Me.Rows.Find(New Object() {qFeeType}),LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then looks each column up by name so the typed column fields point at
                ' the clone's own columns.
                Dim cln As LorvoVexFeeAccrualTypeCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base DataTable operations such as Clone call this to get an instance of the
                ' typed table rather than a plain DataTable.
                Return New LorvoVexFeeAccrualTypeCalsavoDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name. If a column were missing, the lookup gives Nothing
                ' and the matching typed property would return Nothing.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their ordinals, and the positional
                ' ItemArray in the Add function depends on that order.
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalDesc = New DataColumn("JournalDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalDesc)
                Me.columnDebitGLCode = New DataColumn("DebitGLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnDebitAssetAccType = New DataColumn("DebitAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditGLCode = New DataColumn("CreditGLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnCreditAssetAccType = New DataColumn("CreditAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                Me.columnFeeFlag = New DataColumn("FeeFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this unique constraint the table's primary key, which
                ' FindByqFeeType depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFeeType}, true))
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.Unique = true
                ' String lengths are limited per column. With a limit of 6, DebitGLCode accepts
                ' "123456" but rejects a seven-character code.
                Me.columnqFeeType.MaxLength = 20
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalDesc.AllowDBNull = false
                ' This is the largest Integer value, so JournalDesc has no practical length limit.
                Me.columnJournalDesc.MaxLength = 2147483647
                Me.columnDebitGLCode.AllowDBNull = false
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnDebitAssetAccType.AllowDBNull = false
                Me.columnDebitAssetAccType.MaxLength = 3
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnCreditAssetAccType.AllowDBNull = false
                Me.columnCreditAssetAccType.MaxLength = 3
                ' FeeFlag and KeyInDate are not strings, so only the not-null rule applies to
                ' them.
                Me.columnFeeFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTypeCalsavoRow() As LorvoVexFeeAccrualTypeCalsavoRow
                ' The new row is detached, so it must be filled and then passed to the Add
                ' overload that takes a row before it joins the table.
                Return CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow builds rows through this method. The casts to the typed row in
                ' NewLorvoVexFeeAccrualTypeCalsavoRow and the Add function rely on it.
                Return New LorvoVexFeeAccrualTypeCalsavoRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it makes arrays of rows, so those arrays hold
                ' typed rows.
                Return GetType(LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so ordinary RowChanged listeners are notified
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing when nobody has subscribed. In that case no
                ' typed event arguments are built, and the cast of e.Row is skipped.
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanged(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This works like OnRowChanged but before the change is applied, so an exception
                ' from a typed Changing handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanging(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row in e.Row is already in the Deleted state here, so reading its current
                ' values from a handler fails.
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleted(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' This runs before the delete, so a handler can still read the row's values.
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleting(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' Rows.Remove drops the row from the table entirely instead of marking it Deleted.
                ' A removed row therefore leaves no pending delete for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that XmlSchemaProviderAttribute asks for on the typed
                ' table. It has a sequence of wildcard content and two fixed attributes that name
                ' the DataSet namespace and this table's type.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, which leaves room for an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is added to xs only if no identical schema with the same
                ' target namespace is already there. This stops the same schema from being
                ' registered twice when several typed tables are serialized.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are serialized to memory streams so they can be compared byte
                    ' by byte.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is emptied first to
                            ' stop bytes from an earlier candidate from being left over.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length already means the schemas differ, so the byte
                            ' loop runs only when the lengths are equal, for example 1200 bytes
                            ' each.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The condition itself reads one byte from each stream and
                                ' advances both. The loop stops at the end of s1 or at the first
                                ' byte that does not match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already in the set, so the type is returned without
                                ' adding dsSchema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs had no schema for the namespace or none of its schemas
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' InitClass runs between BeginInit and EndInit, so the columns and constraints it
                ' adds are set up as one initialization step.
                Me.TableName = "aaDORDAVIOFinGrouping3Calsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This copies only table-level settings from an existing table and does not call
                ' InitClass, so the new table starts with no columns.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet. Otherwise the new table keeps inheriting those values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The two locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the typed column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp3IDColumn() As DataColumn
                Get
                    ' This returns the column field set when the table is built or restored. It
                    ' stays Nothing until that setup has run.
                    Return Me.columnqRptGrp3ID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp3DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp3Desc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Gives the same value as Rows.Count for this table.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping3CalsavoRow
                Get
                    ' An index outside the row range fails in Rows(index). For an index in range,
                    ' the cast assumes the row is an aaDORDAVIOFinGrouping3CalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping3CalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
