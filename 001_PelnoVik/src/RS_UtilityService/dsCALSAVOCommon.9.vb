' Holds part of two strongly typed DataTable classes nested in the dsCALSAVOCommon DataSet. One
' table has seven columns with qExchgCode as its unique primary key, and the other has qIntSector,
' SectorName, KeyInDate and KeyInBy. Each table creates its columns in InitClass when it is
' constructed. InitVars later rebinds the column fields by name after a clone or deserialization.
' NewRowFromBuilder makes the rows typed, the base row notifications are re-raised as typed
' events, and GetTypedTableSchema builds the XML schema type and adds the DataSet schema to a
' schema set only once.
Option Strict Off
Option Explicit On


Namespace RS_UtilityService
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOExchangeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExchangeCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base DataTable has handled the notification, so
        ''' handlers see the typed row and the DataRowAction before the change completes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowChanging As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowChanged As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowDeleting As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowDeleted As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOExchangeCalsavoRow(ByVal row As aaDORDAVIOExchangeCalsavoRow)
            ' Rows.Add throws a ConstraintException if another row already has the same
            ' qExchgCode. It throws a NoNullAllowedException if any column marked AllowDBNull =
            ' false in InitClass is still DBNull.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOExchangeCalsavoRow(ByVal qExchgCode As String, ByVal ExchgName As String, ByVal qCountryID As String, ByVal SettlementLeg As Short, ByVal LotRounding As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOExchangeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the CType cast to the typed row cannot
            ' fail.
            Dim rowaaDORDAVIOExchangeCalsavoRow As aaDORDAVIOExchangeCalsavoRow = CType(Me.NewRow,aaDORDAVIOExchangeCalsavoRow)
            ' Values are placed by position, so this order must match the order of columns added
            ' in InitClass. For example, ("X1", "Name", "AB", 2, 0.5D, Now, "usr") puts 2 into
            ' SettlementLeg and 0.5 into LotRounding.
            Dim columnValuesArray() As Object = New Object() {qExchgCode, ExchgName, qCountryID, SettlementLeg, LotRounding, KeyInDate, KeyInBy}
            ' Setting ItemArray checks each value against its column, so a qCountryID longer than
            ' 2 characters raises an exception here, before the row is added.
            rowaaDORDAVIOExchangeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOExchangeCalsavoRow)
            Return rowaaDORDAVIOExchangeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqExchgCode(ByVal qExchgCode As String) As aaDORDAVIOExchangeCalsavoRow
            ' Find searches the primary key that InitClass set up through Constraint1, and it
            ' returns Nothing when no row has this qExchgCode.
            Return CType(Me.Rows.Find(New Object() {qExchgCode}),aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, but the
            ' typed column fields of that copy are still unset.
            Dim cln As aaDORDAVIOExchangeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOExchangeCalsavoDataTable)
            ' Without InitVars, the column fields of the clone would stay Nothing even though the
            ' columns themselves exist.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base DataTable create copies of this typed class instead of a plain
            ' DataTable.
            Return New aaDORDAVIOExchangeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing when no column has that name, so a schema without one
            ' of these columns leaves the matching field Nothing instead of failing here.
            Me.columnqExchgCode = MyBase.Columns("qExchgCode")
            Me.columnExchgName = MyBase.Columns("ExchgName")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnSettlementLeg = MyBase.Columns("SettlementLeg")
            Me.columnLotRounding = MyBase.Columns("LotRounding")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that ItemArray positions follow in
            ' AddaaDORDAVIOExchangeCalsavoRow.
            Me.columnqExchgCode = New Global.System.Data.DataColumn("qExchgCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqExchgCode)
            Me.columnExchgName = New Global.System.Data.DataColumn("ExchgName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgName)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnSettlementLeg = New Global.System.Data.DataColumn("SettlementLeg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementLeg)
            Me.columnLotRounding = New Global.System.Data.DataColumn("LotRounding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLotRounding)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what Rows.Find in FindByqExchgCode depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExchgCode}, true))
            Me.columnqExchgCode.AllowDBNull = false
            Me.columnqExchgCode.Unique = true
            ' MaxLength values are enforced when a value is set: 25 characters for qExchgCode, 150
            ' for ExchgName, 2 for qCountryID and 20 for KeyInBy.
            Me.columnqExchgCode.MaxLength = 25
            Me.columnExchgName.AllowDBNull = false
            Me.columnExchgName.MaxLength = 150
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnSettlementLeg.AllowDBNull = false
            Me.columnLotRounding.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOExchangeCalsavoRow() As aaDORDAVIOExchangeCalsavoRow
            ' The new row is detached: it is not in Rows until it is passed to
            ' AddaaDORDAVIOExchangeCalsavoRow, and every non-null column must be filled before
            ' then.
            Return CType(Me.NewRow,aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row this table creates, including rows loaded from XML or the service,
            ' an aaDORDAVIOExchangeCalsavoRow.
            Return New aaDORDAVIOExchangeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class it holds, matching the rows made in
            ' NewRowFromBuilder.
            Return GetType(aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised. The cast holds because
            ' every row in this table is built by NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOExchangeCalsavoRowChanged(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOExchangeCalsavoRowChanging(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOExchangeCalsavoRowDeleted(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOExchangeCalsavoRowDeleting(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOExchangeCalsavoRow(ByVal row As aaDORDAVIOExchangeCalsavoRow)
            ' Rows.Remove takes the row out of the collection entirely, unlike row.Delete, which
            ' only marks the row as Deleted and keeps it until changes are accepted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Returns an XML schema complex type describing a serialized table as an inline XML
            ' Schema section followed by a diffgram.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' holds the inline schema, and lax processing validates them only where a definition
            ' is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the diffgram namespace, which carries
            ' the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the DataSet's namespace and this table's type name so
            ' readers of the schema can identify the table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOExchangeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is produced so it can be shared by every table type that
            ' adds it to the same schema set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this target namespace, each one is compared
            ' byte for byte with the DataSet schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, while s2 is emptied and
                    ' rewritten for each candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths mean the schemas differ, so the byte comparison runs
                        ' only on equal lengths. For example, 1200 bytes against 1180 bytes skips
                        ' straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams move forward one byte at a time and stop at the end of
                            ' s1 or at the first byte that does not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' another copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, so the DataSet schema is added to the
            ' set even if other schemas with the same namespace are already there.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOSectorInternalCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSectorInternalCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the columns and constraints are set up as
            ' one initialization step.
            MyBase.New
            Me.TableName = "aaDORDAVIOSectorInternalCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so in all other cases the new table keeps inheriting from its
            ' own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two different CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitClass or InitVars; it is Nothing if that column was
                ' not found by name.
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorName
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
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, not
                ' only the rows still visible.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSectorInternalCalsavoRow
            Get
                ' An index outside 0 to Count - 1 makes Rows(index) throw before the cast happens.
                Return CType(Me.Rows(index),aaDORDAVIOSectorInternalCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with the typed row and action, in the same way as the row events of the table
        ''' above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSectorInternalCalsavoRowChanging As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSectorInternalCalsavoRowChanged As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
