' Declares two typed tables inside the DsProEqtBo DataSet: one holds freeze-unit transaction
' records keyed by the pair of freeze ID and master ID, the other holds a single read-only integer
' record count. Each table creates its columns in InitClass while it is being built, and InitVars
' looks those columns up again by name after a clone or deserialization so the column fields point
' into the table's own Columns collection. The row-factory overrides make NewRow return the typed
' row classes, so the CType casts on new rows succeed. The OnRow overrides run the base handling
' first and then raise the matching typed event only when a handler is attached.
' GetTypedTableSchema describes the table to XML serialization with a wildcard type and adds the
' DataSet's schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class aaEqtBonusFreezeUnitTrnDataTable
        Inherits TypedTableBase(Of aaEqtBonusFreezeUnitTrnRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so the result is this typed
            ' class and the cast holds; the copy carries the source's structure but not its rows.
            Dim cln As aaEqtBonusFreezeUnitTrnDataTable = CType(MyBase.Clone,aaEqtBonusFreezeUnitTrnDataTable)
            ' The copy's columns are the ones the base clone put in its Columns collection, so the
            ' column fields are looked up again by name; otherwise the typed accessors could refer
            ' to column objects that are not in the copy.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here is what lets the base Clone and Copy produce an
            ' aaEqtBonusFreezeUnitTrnDataTable rather than a plain DataTable.
            Return New aaEqtBonusFreezeUnitTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup uses the DataColumnCollection string indexer, which yields Nothing when
            ' no column has that name, so a renamed or absent column leaves its field as Nothing
            ' instead of throwing here.
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqFreezeID = MyBase.Columns("qFreezeID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
            Me.columnFreezeDate = MyBase.Columns("FreezeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnKeyinDate = MyBase.Columns("KeyinDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child XML element of the row;
            ' the Nothing argument means the column has no expression and holds stored values.
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqFreezeID = New DataColumn("qFreezeID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFreezeID)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' FreezeUnit is Decimal and the three date columns are Date, so values assigned to
            ' them must convert to those types or the assignment throws.
            Me.columnFreezeUnit = New DataColumn("FreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeUnit)
            Me.columnFreezeDate = New DataColumn("FreezeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnKeyinDate = New DataColumn("KeyinDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyinDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True flag makes this unique constraint the primary key over qFreezeID and
            ' qMasterID together; for example rows (M1, F1) and (M1, F2) may coexist, but adding a
            ' second (M1, F1) raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFreezeID, Me.columnqMasterID}, true))
            ' Only qMasterID, qFreezeID and KeyInBy reject DBNull; fund code, stock code, unit and
            ' the dates may be left empty.
            Me.columnqMasterID.AllowDBNull = false
            ' MaxLength is checked on assignment: a string longer than the limit, such as a
            ' 21-character KeyInBy against the limit of 20, is rejected with an exception rather
            ' than truncated.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqFreezeID.AllowDBNull = false
            Me.columnqFreezeID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaEqtBonusFreezeUnitTrnRow() As aaEqtBonusFreezeUnitTrnRow
            ' NewRow goes through NewRowFromBuilder below, so the cast always holds; the returned
            ' row is detached until it is added to Rows.
            Return CType(Me.NewRow,aaEqtBonusFreezeUnitTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base table whenever it needs a row object, which is how every row in
            ' this table becomes an aaEqtBonusFreezeUnitTrnRow.
            Return New aaEqtBonusFreezeUnitTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type it stores, keeping its internal row handling
            ' consistent with NewRowFromBuilder.
            Return GetType(aaEqtBonusFreezeUnitTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first so the untyped RowChanged handlers run before the typed
            ' event; checking the delegate for Nothing skips building event arguments when no one
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaEqtBonusFreezeUnitTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent aaEqtBonusFreezeUnitTrnRowChanged(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before a change is committed, so an exception thrown by a typed
            ' handler here propagates out of the edit and the change is not applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaEqtBonusFreezeUnitTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent aaEqtBonusFreezeUnitTrnRowChanging(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after a row has been marked deleted; the row is passed along in its deleted
            ' state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaEqtBonusFreezeUnitTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaEqtBonusFreezeUnitTrnRowDeleted(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the delete takes effect, letting typed handlers inspect the row while
            ' its current values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaEqtBonusFreezeUnitTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaEqtBonusFreezeUnitTrnRowDeleting(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaEqtBonusFreezeUnitTrnRow(ByVal row As aaEqtBonusFreezeUnitTrnRow)
            ' Rows.Remove takes the row out of the table entirely rather than only marking it
            ' deleted as Delete does, so no deleted version remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type is a wildcard: it lets any XML Schema content and one
            ' diffgram element appear, and pins the table type through fixed attributes.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProEqtBo is created only to read its namespace and its serializable
            ' schema; it holds no data.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema elements repeat any
            ' number of times, while the diffgram element below must appear at least once.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only when a matching schema is known and
            ' otherwise accepts it unchecked.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the DataSet's own namespace so serialized data
            ' can be matched back to this DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaEqtBonusFreezeUnitTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each is compared
            ' byte for byte with this DataSet's schema so an identical one is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is written to s1 once, and each candidate is written to
                    ' s2 in turn for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so bytes from the previous schema do
                        ' not remain after a shorter write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths can never match, so the byte loop runs only for
                        ' candidates of the same size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or when s1 is exhausted;
                            ' since ReadByte advances both streams, two 500-byte schemas differing
                            ' at byte 200 stop with s1.Position at 200, not 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1.Position equals its length only when every byte matched, meaning
                            ' the schema is already present and the type can be returned without
                            ' touching the set.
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
            ' Reached when the namespace is absent from the set or no candidate matched byte for
            ' byte; the DataSet's schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DBProcessDataTable
        Inherits TypedTableBase(Of DBProcessRow)
        
        ''' <summary>
        ''' Holds the only column of this table; it is set by InitClass on construction and by
        ''' InitVars after a clone or deserialization.
        ''' </summary>
        Private columniRecCnt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name DBProcess is set before columns are created, and BeginInit and
            ' EndInit bracket InitClass so setup completes as one initialization.
            MyBase.New
            Me.TableName = "DBProcess"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' own DataSet, so values the source merely inherited are not fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied; no columns or rows are copied by this
            ' constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialization data, after
            ' which InitVars binds the column field to the restored column.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iRecCntColumn() As DataColumn
            Get
                ' Returns Nothing if InitVars found no column named iRecCnt.
                Return Me.columniRecCnt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DBProcessRow
            Get
                ' An index outside 0 to Count minus 1 throws from the Rows indexer; the cast holds
                ' because all rows come from NewRowFromBuilder.
                Return CType(Me.Rows(index),DBProcessRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DBProcessRowChanging As DBProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DBProcessRowChanged As DBProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DBProcessRowDeleting As DBProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DBProcessRowDeleted As DBProcessRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDBProcessRow(ByVal row As DBProcessRow)
            ' The row must be detached and created by this table; a row that already belongs to a
            ' table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDBProcessRow(ByVal iRecCnt As Integer) As DBProcessRow
            ' NewRow returns a detached DBProcessRow through NewRowFromBuilder, so the cast holds.
            Dim rowDBProcessRow As DBProcessRow = CType(Me.NewRow,DBProcessRow)
            ' The array's order must match the column order from InitClass; with one column,
            ' AddDBProcessRow(42) yields a row whose iRecCnt is 42.
            Dim columnValuesArray() As Object = New Object() {iRecCnt}
            ' The value is assigned while the row is still detached; once added, the read-only
            ' flag set in InitClass rejects later edits to iRecCnt.
            rowDBProcessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDBProcessRow)
            Return rowDBProcessRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As DBProcessDataTable = CType(MyBase.Clone,DBProcessDataTable)
            ' The column field is rebound by name so it refers to the column in the clone's own
            ' Columns collection.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning DBProcessDataTable lets the base Clone produce this typed class, which the
            ' cast in Clone relies on.
            Return New DBProcessDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Sets the field to Nothing if no column named iRecCnt exists.
            Me.columniRecCnt = MyBase.Columns("iRecCnt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columniRecCnt = New DataColumn("iRecCnt", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniRecCnt)
            ' After a row is added, assigning to iRecCnt throws, so the count is fixed by whatever
            ' value the row carried when it was added.
            Me.columniRecCnt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDBProcessRow() As DBProcessRow
            ' The new row is detached and must be passed to AddDBProcessRow before it takes part
            ' in the table.
            Return CType(Me.NewRow,DBProcessRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a DBProcessRow, which the casts in Item and the
            ' event overrides depend on.
            Return New DBProcessRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(DBProcessRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handling runs first; the typed event is raised only when a handler is
            ' attached, with the row cast to DBProcessRow.
            If (Not (Me.DBProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent DBProcessRowChanged(Me, New DBProcessRowChangeEvent(CType(e.Row,DBProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed, so a handler that throws stops the edit from
            ' being applied.
            If (Not (Me.DBProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent DBProcessRowChanging(Me, New DBProcessRowChangeEvent(CType(e.Row,DBProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after the row has been marked deleted.
            If (Not (Me.DBProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent DBProcessRowDeleted(Me, New DBProcessRowChangeEvent(CType(e.Row,DBProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the delete takes effect, while the row's current values are still
            ' readable.
            If (Not (Me.DBProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent DBProcessRowDeleting(Me, New DBProcessRowChangeEvent(CType(e.Row,DBProcessRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDBProcessRow(ByVal row As DBProcessRow)
            ' Removes the row from the table outright instead of marking it deleted, so no pending
            ' delete is kept.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
