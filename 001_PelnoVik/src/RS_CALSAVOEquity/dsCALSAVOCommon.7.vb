' Defines two strongly typed tables inside the dsCALSAVOCommon dataset: a table of exchange
' records keyed by a unique, non-null exchange code, and the opening members of a table of
' internal sector records. Columns are built once in InitClass, and their fields are re-bound by
' name in InitVars after cloning or deserialization, so the typed column properties always point
' at the columns the table actually holds. New rows come from NewRow, which goes through
' NewRowFromBuilder to the typed row class, and are then added with Rows.Add. The base DataTable
' reports row changes and deletions to the overridden On methods, which re-raise them as typed
' events. GetTypedTableSchema describes the exchange table for XML and adds the dataset schema to
' the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOExchangeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExchangeCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is applied to a row, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowChanging As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change has been applied, so handlers see the new
        ''' values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowChanged As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowDeleting As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is marked deleted, so handlers must read its
        ''' values through DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExchangeCalsavoRowDeleted As aaDORDAVIOExchangeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOExchangeCalsavoRow(ByVal row As aaDORDAVIOExchangeCalsavoRow)
            ' The row must come from NewaaDORDAVIOExchangeCalsavoRow on this table. A row that already
            ' belongs to a table cannot be added again.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOExchangeCalsavoRow(ByVal qExchgCode As String, ByVal ExchgName As String, ByVal qCountryID As String, ByVal SettlementLeg As Short, ByVal LotRounding As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOExchangeCalsavoRow
            Dim rowaaDORDAVIOExchangeCalsavoRow As aaDORDAVIOExchangeCalsavoRow = CType(Me.NewRow,aaDORDAVIOExchangeCalsavoRow)
            ' Values are assigned by position, so this order must match the order in which
            ' InitClass adds the columns. Reordering either side would put values into the wrong
            ' columns or fail the type conversion, for example a Date going into the Decimal
            ' column.
            Dim columnValuesArray() As Object = New Object() {qExchgCode, ExchgName, qCountryID, SettlementLeg, LotRounding, KeyInDate, KeyInBy}
            rowaaDORDAVIOExchangeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOExchangeCalsavoRow)
            Return rowaaDORDAVIOExchangeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqExchgCode(ByVal qExchgCode As String) As aaDORDAVIOExchangeCalsavoRow
            ' Rows.Find searches the primary key that the unique constraint in InitClass sets on
            ' qExchgCode and returns Nothing when no row matches. Whether "ab" matches "AB"
            ' follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qExchgCode}),aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, creating the copy through
            ' CreateInstance, which is why this cast holds. The copy has new column objects, so
            ' InitVars must re-bind the fields; without it, the clone's column properties would
            ' return the original table's columns.
            Dim cln As aaDORDAVIOExchangeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOExchangeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same typed class,
            ' for example in Clone.
            Return New aaDORDAVIOExchangeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The name lookup returns Nothing when no column has that name, so renaming a column
            ' in InitClass without updating it here leaves the matching field Nothing.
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
            ' The order of these Columns.Add calls fixes each column's position, which the
            ' positional array in AddaaDORDAVIOExchangeCalsavoRow relies on.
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
            ' The final True makes this constraint the table's primary key, which is what lets
            ' FindByqExchgCode use Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExchgCode}, true))
            Me.columnqExchgCode.AllowDBNull = false
            Me.columnqExchgCode.Unique = true
            ' A value longer than 25 characters is rejected with an ArgumentException when it is
            ' assigned, so a valid code has between 1 and 25 characters and is never null.
            Me.columnqExchgCode.MaxLength = 25
            Me.columnExchgName.AllowDBNull = false
            Me.columnExchgName.MaxLength = 150
            Me.columnqCountryID.AllowDBNull = false
            ' Country IDs are limited to two characters. A three-character value fails on
            ' assignment, not when the row is added.
            Me.columnqCountryID.MaxLength = 2
            ' The numeric and date columns have no length limit, only the non-null rule.
            ' SettlementLeg accepts only the Short range, -32768 to 32767.
            Me.columnSettlementLeg.AllowDBNull = false
            Me.columnLotRounding.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOExchangeCalsavoRow() As aaDORDAVIOExchangeCalsavoRow
            ' The returned row is detached. It joins the table only when passed to
            ' AddaaDORDAVIOExchangeCalsavoRow, and that call fails if any non-null column is still
            ' unset.
            Return CType(Me.NewRow,aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow creates rows through this method, which is why the cast in
            ' NewaaDORDAVIOExchangeCalsavoRow succeeds.
            Return New aaDORDAVIOExchangeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row class this table holds, so that rows it creates or
            ' reports can be cast to aaDORDAVIOExchangeCalsavoRow.
            Return GetType(aaDORDAVIOExchangeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before typed handlers do. The cast of e.Row depends on rows being created through
            ' NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOExchangeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExchangeCalsavoRowChanged(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler propagates out of the edit or add that triggered
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOExchangeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExchangeCalsavoRowChanging(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so reading its current values throws
            ' DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOExchangeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExchangeCalsavoRowDeleted(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the row is marked deleted, so both the base and the typed handlers can
            ' still read its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOExchangeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExchangeCalsavoRowDeleting(Me, New aaDORDAVIOExchangeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExchangeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOExchangeCalsavoRow(ByVal row As aaDORDAVIOExchangeCalsavoRow)
            ' Rows.Remove deletes the row and accepts that deletion at once, so no deleted row is
            ' left behind to send to a database. A row that does not belong to this table causes
            ' an exception.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows any number of elements, including none, from the XML Schema namespace, which
            ' is where an inline schema goes.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Requires exactly one element from the DataSet diffgram namespace; with MinOccurs 1
            ' and the default MaxOccurs of 1, that element carries the table data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace comes from a new dsCALSAVOCommon, so the fixed value always matches the
            ' dataset's own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' A fixed attribute that records which typed table class the XML describes.
            attribute2.FixedValue = "aaDORDAVIOExchangeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Taken from a new instance, so the schema reflects the dataset's definition and not
            ' any data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Serialized copies are compared only when the set already holds schemas for this
            ' target namespace; otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, while each candidate is rewritten into
                    ' s2 after SetLength(0) clears the previous one.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first avoids the byte loop for candidates that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams together and stops at the first differing byte or
                            ' at the end of s1. With 10-byte streams that differ at the fourth
                            ' byte, the loop stops with s1.Position at 4, so they do not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equals Length only when every byte matched. The identical
                            ' schema is already in the set, so the method returns without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in the set matches, so the dataset schema is added before the
            ' type is returned.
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
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, that is, by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the dataset's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column properties return the fields set by InitClass or InitVars, and the instance
        ''' they return is the one a DataRow accepts as an indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted whose deletion has not yet been
        ''' accepted. Browsable(false) hides it from designer property grids.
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
        ''' Valid indexes run from 0 to Count minus 1. Any other index makes the Rows indexer throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSectorInternalCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOSectorInternalCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The sector table's counterpart of the exchange table's Changing event, raised before a
        ''' change is applied to a row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSectorInternalCalsavoRowChanging As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a change has been applied, so handlers see the row's new values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSectorInternalCalsavoRowChanged As aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
