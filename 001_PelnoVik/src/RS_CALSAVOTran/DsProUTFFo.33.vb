' Defines typed DataTable classes nested in the DsProUTFFo DataSet.
' tmpUTFDailyIncomeDistTrnDataTable builds a 23-column schema with a primary key and non-null and
' length rules, hands out typed rows, forwards row events and can describe itself as an XML
' schema. spGenDailyIncomeDistTrnDataTable has the same structure but declares no columns. In both
' tables every new row passes through NewRowFromBuilder, so the casts to the typed row class
' succeed. The OnRow overrides run the base DataTable event first and raise the typed event only
' when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class tmpUTFDailyIncomeDistTrnDataTable
            Inherits TypedTableBase(Of tmpUTFDailyIncomeDistTrnRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are created and added one at a time, and the order of Columns.Add sets
                ' each column's ordinal, so ItemArray positions follow this sequence: qDistTrnID
                ' is index 0, Units is 6, NetDistAmount is 15 and KeyInDate is 22.
                Me.columnqDistTrnID = New DataColumn("qDistTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDistTrnID)
                Me.columnqFIDEventID = New DataColumn("qFIDEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFIDEventID)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' ExDate and KeyInDate hold Date values, and every money or quantity column from
                ' Units to NetDistAmount holds Decimal, so amounts keep exact decimal precision
                ' instead of binary floating-point rounding.
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTotalDistribution = New DataColumn("TotalDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnDividendEqualization = New DataColumn("DividendEqualization", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New DataColumn("LocalTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New DataColumn("ForeignTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New DataColumn("NonAllowableExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New DataColumn("NonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnWTHTaxAmt = New DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnNetDistAmount = New DataColumn("NetDistAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnDistMethod = New DataColumn("DistMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                Me.columnqTrnEventTrxID = New DataColumn("qTrnEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnEventTrxID)
                Me.columnqUTFEventID = New DataColumn("qUTFEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFEventID)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True argument makes Constraint1 the primary key, so rows can be found
                ' by qDistTrnID, and adding a second row with the same qDistTrnID raises a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqDistTrnID}, true))
                ' Every column in this table is set to AllowDBNull False, and new columns default
                ' to DBNull, so all 23 values must be set before Rows.Add or the add fails with
                ' NoNullAllowedException.
                Me.columnqDistTrnID.AllowDBNull = false
                ' Restates the uniqueness that Constraint1 already gives this column.
                Me.columnqDistTrnID.Unique = true
                ' MaxLength applies only to the string columns; assigning a longer string raises
                ' an exception, for example a 21-character qDistTrnID.
                Me.columnqDistTrnID.MaxLength = 20
                Me.columnqFIDEventID.AllowDBNull = false
                Me.columnqFIDEventID.MaxLength = 20
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnExDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnits.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnDistMethod.AllowDBNull = false
                ' DistMethod accepts at most one character and Status at most two; a
                ' three-character Status such as "ABC" is rejected when it is set.
                Me.columnDistMethod.MaxLength = 1
                Me.columnqTrnEventTrxID.AllowDBNull = false
                Me.columnqTrnEventTrxID.MaxLength = 20
                Me.columnqUTFEventID.AllowDBNull = false
                Me.columnqUTFEventID.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                ' Remarks also rejects DBNull, so a row with no remarks has to carry an empty
                ' string. Its length is capped at 1000 characters.
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 1000
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewtmpUTFDailyIncomeDistTrnRow() As tmpUTFDailyIncomeDistTrnRow
                ' NewRow builds a detached row through NewRowFromBuilder, which is why the cast
                ' always succeeds. The row is not in the table until it is added, and its non-null
                ' columns must be filled first.
                Return CType(Me.NewRow,tmpUTFDailyIncomeDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base DataTable calls this factory for every row it creates, including rows
                ' made by NewRow and rows created while loading data, so every row in this table
                ' is the typed row class.
                Return New tmpUTFDailyIncomeDistTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, matching the class that
                ' NewRowFromBuilder produces.
                Return GetType(tmpUTFDailyIncomeDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so ordinary RowChanged handlers on the DataTable run
                ' before the typed event. The check on the event's backing delegate skips the cast
                ' and the event-args allocation when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowChanged(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging fires before a proposed change is accepted, so handlers of the typed
                ' event see e.Action for a change still pending on the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowChanging(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By RowDeleted the row is in the Deleted state, so handlers that read its values
                ' must ask for DataRowVersion.Original; reading current values raises
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowDeleted(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' RowDeleting fires while the row still holds its current values, before it is
                ' marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowDeleting(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovetmpUTFDailyIncomeDistTrnRow(ByVal row As tmpUTFDailyIncomeDistTrnRow)
                ' Rows.Remove takes the row out of the collection instead of marking it Deleted,
                ' so no delete for it remains in the table's pending changes.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table. It is Shared, so it runs
            ''' without a table instance, and it makes sure the DataSet's full schema is present in
            ''' the supplied schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence of inline schema elements followed by a diffgram
                ' element. It carries two fixed attributes that name the DataSet namespace and
                ' this table's type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProUTFFo supplies both the namespace for the fixed attribute and the
                ' full DataSet schema that is compared and added below.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of XML Schema
                ' elements, including none. Lax processing validates them only when a matching
                ' schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one element from the DataSet
                ' diffgram namespace is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "tmpUTFDailyIncomeDistTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is serialized so it can be compared with schemas already
                ' registered under its target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison happens only when the set already holds a schema with the same
                ' target namespace; otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once. Each candidate schema is then
                        ' written into s2, which SetLength(0) empties before every write, so the
                        ' comparison is of serialized bytes and not of object identity.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths act as a cheap first filter, and only pairs of the
                            ' same length are compared byte by byte after both positions are
                            ' rewound to 0.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, advancing both
                                ' together, and the loop stops at the end of s1 or at a pair that
                                ' differs. Two identical 5-byte streams leave the loop with
                                ' s1.Position at 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the whole of s1 has been consumed, an identical schema is
                                ' taken as already registered, and the type is returned without
                                ' adding a copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return inside the loop, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching namespace exists or no registered schema compared
                ' equal. A different schema under the same namespace therefore leads to a second
                ' schema being added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenDailyIncomeDistTrnDataTable
            Inherits TypedTableBase(Of spGenDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' Sets TableName before InitClass, and wraps InitClass in BeginInit and EndInit so the
            ''' schema setup is completed as one initialization. InitClass is empty here, so the
            ''' table starts with no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenDailyIncomeDistTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table. CaseSensitive, Locale and Namespace are
            ''' copied only when they differ from the owning DataSet's values; otherwise they keep
            ''' following the DataSet. table.DataSet must not be Nothing, or the comparisons throw a
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, so two CultureInfo objects
                ' both reading "en-US" count as equal and no Locale is set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they do not come
                ' from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from serialized data, and InitVars then
                ' runs to rebind column fields; for this table it does nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted,
                    ' so Count can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenDailyIncomeDistTrnRow
                Get
                    ' The cast relies on NewRowFromBuilder having produced every row. An index
                    ' outside 0 to Count - 1 raises an exception from the Rows collection.
                    Return CType(Me.Rows(index),spGenDailyIncomeDistTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The OnRowChanging and OnRowChanged overrides below raise these typed events, and
            ''' only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowChanging As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowChanged As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowDeleting As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowDeleted As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenDailyIncomeDistTrnRow(ByVal row As spGenDailyIncomeDistTrnRow)
                ' The row must have come from this table, for example from
                ' NewspGenDailyIncomeDistTrnRow; a row that already belongs to another table is
                ' rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                ' The table has no columns, so the empty value array is a complete ItemArray. The
                ' new row is added and returned with nothing else set.
                Dim rowspGenDailyIncomeDistTrnRow As spGenDailyIncomeDistTrnRow = CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowspGenDailyIncomeDistTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenDailyIncomeDistTrnRow)
                Return rowspGenDailyIncomeDistTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the result is already
                ' this typed class and the cast holds. InitVars then runs on the copy.
                Dim cln As spGenDailyIncomeDistTrnDataTable = CType(MyBase.Clone,spGenDailyIncomeDistTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy so that copies stay typed instead of becoming
                ' plain DataTable objects.
                Return New spGenDailyIncomeDistTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Has no body because this table declares no column fields that would need rebinding
            ''' after Clone or deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so the spGenDailyIncomeDistTrn table defines no columns, constraints or
            ''' length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                ' Returns a detached typed row; it joins the table only through
                ' AddspGenDailyIncomeDistTrnRow or Rows.Add.
                Return CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The factory behind every NewRow call on this table, which guarantees that the
                ' casts in Item and in the event overrides succeed.
                Return New spGenDailyIncomeDistTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGenDailyIncomeDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Follows the same order as the other table: the base event fires first, and the
                ' typed event is raised only when a subscriber exists.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowChanged(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a proposed change to a row is accepted, and passes the typed row
                ' and e.Action on to handlers of the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowChanging(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
