' Defines strongly typed table behaviour for a dataset that holds settlement-code rows and GL item
' code rows. The settlement-code table builds its 22 columns in InitClass and makes qSettleCode a
' unique, non-null primary key with length caps on the string columns. InitVars re-reads the
' cached column fields by name whenever the table is cloned. Rows come from NewRow, which calls
' NewRowFromBuilder, so every row is the typed row class, and base row events are re-raised as
' typed events after the base handling. GetTypedTableSchema supplies the XML schema for
' serialization and adds the dataset schema to the set only when an identical copy is not already
' present. The GL item code table sets its name, can copy settings from an existing table, and
' gives typed indexed access.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSettlementCodeCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOSettlementCodeCalsavoRow)
            
            ''' <summary>
            ''' These mirror the DataTable row events, passing the row already cast to
            ''' aaDORDAVIOSettlementCodeCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowChanging As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged only after the base DataTable has raised its own
            ''' RowChanged, and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowChanged As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted; an exception thrown by a
            ''' handler propagates out of the Delete call that triggered it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleting As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is already in the Deleted state, so handlers
            ''' cannot read its current values any more.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleted As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewaaDORDAVIOSettlementCodeCalsavoRow and must
            ''' not be attached yet, or Rows.Add throws. A qSettleCode already present in the table
            ''' fails the unique constraint, and the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns the attached row. The
            ''' parameter order must stay identical to the column order created in InitClass,
            ''' because the values are assigned by position rather than by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSettlementCodeCalsavoRow( _
                        ByVal qSettleCode As String,  _
                        ByVal qSettleType As String,  _
                        ByVal Description As String,  _
                        ByVal BrokerageBasis As String,  _
                        ByVal Maximum As Double,  _
                        ByVal MaximumLS As Double,  _
                        ByVal Minimum As Double,  _
                        ByVal MinimumLS As Double,  _
                        ByVal Fix1 As Double,  _
                        ByVal Amt1 As Double,  _
                        ByVal Rate1 As Double,  _
                        ByVal Fix2 As Double,  _
                        ByVal Amt2 As Double,  _
                        ByVal Rate2 As Double,  _
                        ByVal Fix3 As Double,  _
                        ByVal Amt3 As Double,  _
                        ByVal Rate3 As Double,  _
                        ByVal Fix4 As Double,  _
                        ByVal Amt4 As Double,  _
                        ByVal Rate4 As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaDORDAVIOSettlementCodeCalsavoRow
                Dim rowaaDORDAVIOSettlementCodeCalsavoRow As aaDORDAVIOSettlementCodeCalsavoRow = CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
                ' Index 0 lands in qSettleCode, index 3 in BrokerageBasis, index 20 in KeyInDate
                ' and index 21 in KeyInBy. Reordering either this array or the columns in
                ' InitClass silently moves values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qSettleCode, qSettleType, Description, BrokerageBasis, Maximum, MaximumLS, Minimum, MinimumLS, Fix1, Amt1, Rate1, Fix2, Amt2, Rate2, Fix3, Amt3, Rate3, Fix4, Amt4, Rate4, KeyInDate, KeyInBy}
                ' Assigns every column at once while the row is still detached, so no row events
                ' fire yet and the unique key is not checked until the row is added.
                rowaaDORDAVIOSettlementCodeCalsavoRow.ItemArray = columnValuesArray
                ' Null checks and the qSettleCode unique constraint are enforced here; a duplicate
                ' code throws a ConstraintException and nothing is returned.
                Me.Rows.Add(rowaaDORDAVIOSettlementCodeCalsavoRow)
                Return rowaaDORDAVIOSettlementCodeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleCode(ByVal qSettleCode As String) As aaDORDAVIOSettlementCodeCalsavoRow
                ' Rows.Find searches the primary key that the constraint in InitClass establishes
                ' on qSettleCode. It returns Nothing when no row matches, and the cast passes
                ' Nothing through. String comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qSettleCode}),aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and it obtains the new
                ' instance through CreateInstance.
                Dim cln As aaDORDAVIOSettlementCodeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSettlementCodeCalsavoDataTable)
                ' Re-points the cached column fields at the clone's own columns by name, so the
                ' typed accessors on the clone read the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed table instead of a plain
                ' DataTable.
                Return New aaDORDAVIOSettlementCodeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name; the names must match InitClass exactly, because a name
            ''' with no matching column leaves that field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqSettleCode = MyBase.Columns("qSettleCode")
                Me.columnqSettleType = MyBase.Columns("qSettleType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnBrokerageBasis = MyBase.Columns("BrokerageBasis")
                Me.columnMaximum = MyBase.Columns("Maximum")
                Me.columnMaximumLS = MyBase.Columns("MaximumLS")
                Me.columnMinimum = MyBase.Columns("Minimum")
                Me.columnMinimumLS = MyBase.Columns("MinimumLS")
                Me.columnFix1 = MyBase.Columns("Fix1")
                Me.columnAmt1 = MyBase.Columns("Amt1")
                Me.columnRate1 = MyBase.Columns("Rate1")
                Me.columnFix2 = MyBase.Columns("Fix2")
                Me.columnAmt2 = MyBase.Columns("Amt2")
                Me.columnRate2 = MyBase.Columns("Rate2")
                Me.columnFix3 = MyBase.Columns("Fix3")
                Me.columnAmt3 = MyBase.Columns("Amt3")
                Me.columnRate3 = MyBase.Columns("Rate3")
                Me.columnFix4 = MyBase.Columns("Fix4")
                Me.columnAmt4 = MyBase.Columns("Amt4")
                Me.columnRate4 = MyBase.Columns("Rate4")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Column creation order fixes the ItemArray positions that
            ''' AddaaDORDAVIOSettlementCodeCalsavoRow relies on: the four string columns come first,
            ''' then the four limits, then Fix, Amt and Rate for tiers 1 to 4, then KeyInDate and
            ''' KeyInBy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqSettleCode = New System.Data.DataColumn("qSettleCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleCode)
                Me.columnqSettleType = New System.Data.DataColumn("qSettleType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleType)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnBrokerageBasis = New System.Data.DataColumn("BrokerageBasis", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageBasis)
                Me.columnMaximum = New System.Data.DataColumn("Maximum", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaximum)
                Me.columnMaximumLS = New System.Data.DataColumn("MaximumLS", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaximumLS)
                Me.columnMinimum = New System.Data.DataColumn("Minimum", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinimum)
                Me.columnMinimumLS = New System.Data.DataColumn("MinimumLS", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinimumLS)
                Me.columnFix1 = New System.Data.DataColumn("Fix1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix1)
                Me.columnAmt1 = New System.Data.DataColumn("Amt1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt1)
                Me.columnRate1 = New System.Data.DataColumn("Rate1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate1)
                Me.columnFix2 = New System.Data.DataColumn("Fix2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix2)
                Me.columnAmt2 = New System.Data.DataColumn("Amt2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt2)
                Me.columnRate2 = New System.Data.DataColumn("Rate2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate2)
                Me.columnFix3 = New System.Data.DataColumn("Fix3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix3)
                Me.columnAmt3 = New System.Data.DataColumn("Amt3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt3)
                Me.columnRate3 = New System.Data.DataColumn("Rate3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate3)
                Me.columnFix4 = New System.Data.DataColumn("Fix4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix4)
                Me.columnAmt4 = New System.Data.DataColumn("Amt4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt4)
                Me.columnRate4 = New System.Data.DataColumn("Rate4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate4)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True marks this constraint as the primary key, which is what makes
                ' Rows.Find and FindByqSettleCode work on qSettleCode.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqSettleCode}, true))
                ' Together with Unique, this means every row has exactly one distinct settlement
                ' code, and a row with no code cannot be added.
                Me.columnqSettleCode.AllowDBNull = false
                Me.columnqSettleCode.Unique = true
                ' String caps for this table are 5 for qSettleCode, 3 for qSettleType, 500 for
                ' Description, 1 for BrokerageBasis and 20 for KeyInBy.
                Me.columnqSettleCode.MaxLength = 5
                Me.columnqSettleType.AllowDBNull = false
                Me.columnqSettleType.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnBrokerageBasis.AllowDBNull = false
                Me.columnBrokerageBasis.MaxLength = 1
                ' Every numeric column and KeyInDate also refuse DBNull, so a row created through
                ' NewRow must have all of them set before it is added.
                Me.columnMaximum.AllowDBNull = false
                Me.columnMaximumLS.AllowDBNull = false
                Me.columnMinimum.AllowDBNull = false
                Me.columnMinimumLS.AllowDBNull = false
                Me.columnFix1.AllowDBNull = false
                Me.columnAmt1.AllowDBNull = false
                Me.columnRate1.AllowDBNull = false
                Me.columnFix2.AllowDBNull = false
                Me.columnAmt2.AllowDBNull = false
                Me.columnRate2.AllowDBNull = false
                Me.columnFix3.AllowDBNull = false
                Me.columnAmt3.AllowDBNull = false
                Me.columnRate3.AllowDBNull = false
                Me.columnFix4.AllowDBNull = false
                Me.columnAmt4.AllowDBNull = false
                Me.columnRate4.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row carrying column defaults. The caller fills it and then
            ''' attaches it with the single-argument AddaaDORDAVIOSettlementCodeCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSettlementCodeCalsavoRow() As aaDORDAVIOSettlementCodeCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this to build each row, which is why the CType casts on NewRow's
                ' result succeed.
                Return New aaDORDAVIOSettlementCodeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds, for example when it
                ' creates arrays of rows.
                Return GetType(aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call raises the plain RowChanged event first, so untyped handlers
                ' always run before typed ones.
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so that no event-args object is allocated
                ' when nobody listens.
                If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowChangedEvent) Is Nothing) Then
                    ' e.Action carries the base action, such as Add, Change or Commit, unchanged
                    ' to typed handlers.
                    RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanged(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanging(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base RowDeleted is raised first, and then the typed event follows, mirroring
                ' the order in OnRowChanged.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleted(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base RowDeleting handlers run before the typed Deleting handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSettlementCodeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleting(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
                ' Rows.Remove detaches the row completely rather than marking it Deleted, so no
                ' pending deletion remains for a later database update; row.Delete is the call
                ' that keeps one.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table element: a lax wildcard for any
                ' number of XML Schema elements, then at least one diffgram element, plus fixed
                ' namespace and tableTypeName attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 makes the diffgram wildcard required, whereas the schema wildcard
                ' above can be absent.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSettlementCodeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' serialized and compared byte for byte with the dataset schema before anything is
                ' added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 so that each candidate schema is written into an empty
                            ' stream; s1 keeps the dataset schema for every comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so only
                            ' equal-length ones get the byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until the end or the first
                                ' differing byte. For example, two 100-byte schemas that first
                                ' differ at byte 40 stop with s1.Position at 41, not 100, and the
                                ' next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding a second copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no candidate matched byte for byte;
                ' the dataset schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetGLItemCodeDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetGLItemCodeRow)
            
            ''' <summary>
            ''' Cached column reference returned by qGLCodeColumn.
            ''' </summary>
            Private columnqGLCode As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetGLItemCode"
                ' BeginInit and EndInit bracket InitClass so that the column and constraint setup
                ' is applied as one batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset, so values it inherited are still inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so en-US on both the table and the
                ' dataset leaves Locale unset.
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
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then refreshes the cached field from them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows that are marked Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetGLItemCodeRow
                Get
                    ' The index is zero-based; the Rows indexer throws for an index outside 0 to
                    ' Count minus 1, and the result is cast to the typed row.
                    Return CType(Me.Rows(index),sp_GetGLItemCodeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
