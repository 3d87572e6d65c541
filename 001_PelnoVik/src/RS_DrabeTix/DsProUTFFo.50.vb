' Defines the columns, constraints and row plumbing of a typed table of distribution records, plus
' the fields, constructors and accessors of a second typed table with the same columns. InitClass
' builds the first table's schema. NewRow then goes through NewRowFromBuilder, so each row is
' created as the typed row class. Each row-event override calls the base handler first and then
' raises a typed event carrying the same row and action. GetTypedTableSchema describes the table
' for XML serialization and adds the owning dataset's schema to the caller's set unless an
' identical copy is already there. The second table names itself in its parameterless constructor,
' copies a source table's settings in another, and rebuilds from serialization data in a third.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
            Inherits TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added to Columns in turn, so the order of these pairs
                ' fixes each column's ordinal position. Every column is an element in XML output.
                ' Only String, DateTime and Decimal types are used here.
                Me.columnqDistTrnID = New DataColumn("qDistTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDistTrnID)
                Me.columnqFIDEventID = New DataColumn("qFIDEventID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFIDEventID)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnExDate = New DataColumn("ExDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnits = New DataColumn("Units", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTotalDistribution = New DataColumn("TotalDistribution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnDividendEqualization = New DataColumn("DividendEqualization", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New DataColumn("LocalTaxation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New DataColumn("ForeignTaxation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New DataColumn("NonAllowableExp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New DataColumn("NonTaxableInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnWTHTaxAmt = New DataColumn("WTHTaxAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnNetDistAmount = New DataColumn("NetDistAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnDistMethod = New DataColumn("DistMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                Me.columnqTrnEventTrxID = New DataColumn("qTrnEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnEventTrxID)
                Me.columnqUTFEventID = New DataColumn("qUTFEventID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFEventID)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                ' The final True argument makes this constraint the primary key, so qDistTrnID
                ' identifies a row. Adding a second row with the same qDistTrnID raises a
                ' ConstraintException instead of storing a duplicate.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqDistTrnID}, true))
                ' Rows without a qDistTrnID are rejected, which the key needs, since a null key
                ' value could not identify a row.
                Me.columnqDistTrnID.AllowDBNull = false
                Me.columnqDistTrnID.Unique = true
                ' MaxLength limits the length of string values. Assigning a value longer than 20
                ' characters to qDistTrnID raises an ArgumentException at assignment, not later at
                ' save time.
                Me.columnqDistTrnID.MaxLength = 20
                Me.columnqFIDEventID.AllowDBNull = false
                Me.columnqFIDEventID.MaxLength = 20
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                ' ExDate, like the Decimal columns below, gets a not-null rule but no MaxLength,
                ' because MaxLength applies only to text columns.
                Me.columnExDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Every Decimal column must hold a value. A row left with DBNull in any of them
                ' fails when it is added to the table, so callers must fill each amount, even with
                ' zero.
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
                ' DistMethod holds at most one character, so "A" is accepted and "AB" raises an
                ' ArgumentException.
                Me.columnDistMethod.MaxLength = 1
                Me.columnqTrnEventTrxID.AllowDBNull = false
                Me.columnqTrnEventTrxID.MaxLength = 20
                Me.columnqUTFEventID.AllowDBNull = false
                Me.columnqUTFEventID.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to two characters, and Remarks below to 1000.
                Me.columnStatus.MaxLength = 2
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 1000
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' Every column set up above, from qDistTrnID to KeyInDate, must be non-null, 23
                ' columns in all.
                Me.columnKeyInDate.AllowDBNull = false
                ' FundName is the only column without a not-null rule, so it alone may stay
                ' DBNull. Reading it still needs a null check.
                Me.columnFundName.MaxLength = 350
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewtmpUTFDailyIncomeWithFundNameRow() As tmpUTFDailyIncomeWithFundNameRow
                ' NewRow returns a detached row built by NewRowFromBuilder, which is why this cast
                ' succeeds. The row joins the table only when passed to Rows.Add, and the
                ' constraints above are checked then.
                Return CType(Me.NewRow,tmpUTFDailyIncomeWithFundNameRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this whenever it needs a row object, whether from NewRow or
                ' while loading data. Each row is therefore created as the typed class, which the
                ' casts in this class rely on.
                Return New tmpUTFDailyIncomeWithFundNameRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, which uses it when it builds
                ' arrays of rows.
                Return GetType(tmpUTFDailyIncomeWithFundNameRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the plain RowChanged event run before
                ' subscribers to the typed event below. If a base handler throws, the typed event
                ' is not raised.
                MyBase.OnRowChanged(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanged(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed. An exception thrown from a
                ' base handler aborts the change before the typed event is raised.
                MyBase.OnRowChanging(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanging(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Here the row is already in the Deleted state, so typed-event subscribers cannot
                ' read its current values. Reading them raises a DeletedRowInaccessibleException,
                ' and only the original version of the row can be read.
                MyBase.OnRowDeleted(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleted(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting is raised before the row is marked deleted, so handlers here can still
                ' read its current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleting(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovetmpUTFDailyIncomeWithFundNameRow(ByVal row As tmpUTFDailyIncomeWithFundNameRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted. No pending deletion is left for later change tracking, unlike calling
                ' Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that serializers use for this table. The type takes a
                ' sequence of elements plus two fixed attributes, and the dataset's full schema is
                ' registered in xs as a side effect.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its Namespace and serializable
                ' schema. No rows are touched.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first slot admits any number of elements from the XML Schema namespace,
                ' including none. Lax processing validates them only when a matching declaration
                ' is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum, so the inline schema part may
                ' repeat freely.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second slot requires at least one element in the diffgram namespace, the
                ' format DataSet uses to write rows together with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's namespace, so a reader can
                ' match serialized content to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' tableTypeName carries the typed table class name as a fixed value, telling a
                ' reader which table class to build.
                attribute2.FixedValue = "tmpUTFDailyIncomeWithFundNameDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds a schema for the dataset's target
                ' namespace. Otherwise the code falls through and adds the schema directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema and s2 is reused for each candidate,
                    ' which is why s2 is emptied at the top of each pass.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Without SetLength(0), the bytes of a longer earlier candidate would
                            ' remain in s2 and spoil the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot be identical, so the byte
                            ' comparison runs only when lengths match. For example, 4,096 bytes
                            ' against 4,100 bytes skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both positions are rewound because Write left each stream
                                ' positioned at its end.
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops at the first
                                ' pair that differs or when s1 is exhausted. The loop body is
                                ' empty because the ReadByte calls in the condition do all the
                                ' work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a duplicate. If bytes differed at position 10, the
                                ' position stays at 11, short of the length, and the next
                                ' candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return of a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, either because the namespace was
                ' absent or every candidate differed. The dataset schema is then added to the
                ' caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
            Inherits TypedTableBase(Of sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            
            ''' <summary>
            ''' Each field below refers to one DataColumn of this table and is returned unchanged by
            ''' the matching Column property, in the same order and with the same names as the first
            ''' table.
            ''' </summary>
            Private columnqDistTrnID As DataColumn
            
            Private columnqFIDEventID As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnits As DataColumn
            
            Private columnTotalDistribution As DataColumn
            
            Private columnDividendEqualization As DataColumn
            
            Private columnTaxableIncome As DataColumn
            
            Private columnLocalTaxation As DataColumn
            
            Private columnForeignTaxation As DataColumn
            
            Private columnNonAllowableExp As DataColumn
            
            Private columnNonTaxableInc As DataColumn
            
            Private columnWTHTaxAmt As DataColumn
            
            Private columnNetDistAmount As DataColumn
            
            Private columnDistMethod As DataColumn
            
            Private columnqTrnEventTrxID As DataColumn
            
            Private columnqUTFEventID As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnFundName As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before BeginInit and InitClass, so the columns are built
                ' on a table that already carries its final name.
                Me.TableName = "sp_tmpUTFDailyIncomeDistTrnGetData"
                ' BeginInit and EndInit bracket InitClass, so the table is set up as one batch and
                ' completed together when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies layout settings from an existing table, taking only its properties and no
                ' rows or columns.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source differs
                ' from its own dataset. Where they match, this table keeps following whatever
                ' dataset it joins. Locales are compared by their string names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since there is no
                ' dataset-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table's contents from the serialization info.
                ' InitVars runs after it, so anything it reads sees the restored table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDistTrnIDColumn() As DataColumn
                Get
                    ' Each column property returns its stored field as is, letting callers refer
                    ' to a column without looking up its name string.
                    Return Me.columnqDistTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFIDEventIDColumn() As DataColumn
                Get
                    Return Me.columnqFIDEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalDistributionColumn() As DataColumn
                Get
                    Return Me.columnTotalDistribution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DividendEqualizationColumn() As DataColumn
                Get
                    Return Me.columnDividendEqualization
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxableIncomeColumn() As DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalTaxationColumn() As DataColumn
                Get
                    Return Me.columnLocalTaxation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignTaxationColumn() As DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonAllowableExpColumn() As DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonTaxableIncColumn() As DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxAmtColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistAmountColumn() As DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistMethodColumn() As DataColumn
                Get
                    Return Me.columnDistMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqTrnEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFEventIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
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
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows marked Deleted but
                    ' not yet removed or accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Get
                    ' The index goes straight to Rows, so a value outside 0 to Count minus 1
                    ' raises an IndexOutOfRangeException. The cast assumes each stored row is of
                    ' the typed row class.
                    Return CType(Me.Rows(index),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers receive the typed handler signature, so they get the row as
            ''' sp_tmpUTFDailyIncomeDistTrnGetDataRow without casting.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanging As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
