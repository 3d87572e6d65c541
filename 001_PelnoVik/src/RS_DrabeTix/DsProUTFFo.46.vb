' Two typed tables back part of a typed DataSet: one defines no columns, and the other exposes 33
' columns through one read-only property per column. Every row the tables create passes through
' NewRowFromBuilder, so NewRow, loading and merging all produce the typed row class, and the Add,
' New and Remove helpers are thin wrappers over the Rows collection. The overridden row-change
' hooks let the DataTable base handle each change first, then raise a typed event that carries the
' cast row and the action. GetTypedTableSchema gives XML serialization a schema type that points
' back to the whole dataset schema. It adds that schema to the caller's schema set only when no
' byte-identical copy is already registered under the same target namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGenDailyIncomeDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has handled the deletion, and only
            ''' while at least one handler is attached; the argument carries the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowDeleted As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow or NewspGenDailyIncomeDistTrnRow.
            ''' Rows.Add throws ArgumentException if the row already belongs to this table or to
            ''' another one, and constraint violations surface from the same call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenDailyIncomeDistTrnRow(ByVal row As spGenDailyIncomeDistTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                ' NewRow hands row construction to NewRowFromBuilder below, which always returns
                ' the typed row class, so this cast cannot fail for rows made by this table.
                Dim rowspGenDailyIncomeDistTrnRow As spGenDailyIncomeDistTrnRow = CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
                ' New Object(-1) {} is a zero-length array. The ItemArray setter writes only as
                ' many columns as there are values, so this assignment changes nothing and the row
                ' keeps its column defaults.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenDailyIncomeDistTrnRow.ItemArray = columnValuesArray
                ' Adding the row fires RowChanging and then RowChanged with the Add action, and
                ' both reach typed subscribers through the overrides below.
                Me.Rows.Add(rowspGenDailyIncomeDistTrnRow)
                Return rowspGenDailyIncomeDistTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then re-reads column references on the copy so its fields
                ' point at its own columns rather than this table's.
                Dim cln As spGenDailyIncomeDistTrnDataTable = CType(MyBase.Clone,spGenDailyIncomeDistTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what makes Clone and Copy yield a
                ' spGenDailyIncomeDistTrnDataTable instead of a plain DataTable; without it the
                ' cast in Clone would fail.
                Return New spGenDailyIncomeDistTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds column fields after a clone; this table declares no column fields, so there
            ''' is nothing to bind and the body is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Builds the column set; with no columns defined, the body is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                ' The row returned is detached, so it is not in Rows and raises no events until it
                ' is passed to AddspGenDailyIncomeDistTrnRow.
                Return CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The DataTable base calls this whenever it needs a row, whether from NewRow, Load
                ' or Merge. That makes this the single point that fixes the row class for the
                ' whole table.
                Return New spGenDailyIncomeDistTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the DataTable base which row class this table holds, so arrays of rows it
                ' creates are of the typed class.
                Return GetType(spGenDailyIncomeDistTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first, so the untyped RowChanged handlers see the change before
                ' typed subscribers. Checking the hidden event field skips allocating the typed
                ' argument when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row; this holds because every row in the table
                    ' came from NewRowFromBuilder.
                    RaiseEvent spGenDailyIncomeDistTrnRowChanged(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, with the base handlers first and then the
                ' typed subscribers, which see the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowChanging(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row has been marked deleted; a subscriber that reads column
                ' values normally must ask for the Original version, because the current version
                ' is gone at this point.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowDeleted(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion takes effect, with the base handlers first and then
                ' the typed subscribers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowDeleting(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenDailyIncomeDistTrnRow(ByVal row As spGenDailyIncomeDistTrnRow)
                ' Rows.Remove takes the row out of the collection at once. Deleting the row
                ' instead would leave it in Rows marked Deleted until changes are accepted. The
                ' row must belong to this table, or the collection throws.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace
                ' (MinOccurs 0, MaxOccurs Decimal.MaxValue, meaning unbounded), which is where an
                ' inline schema travels. Lax means elements are validated only if a matching
                ' schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires a diffgram element at least once; MaxOccurs keeps
                ' its default of 1. Lax processing is used here as well.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes are fixed values, so a reader of the schema can tell which
                ' dataset namespace and which table type the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenDailyIncomeDistTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Several tables of the same dataset can each call this method with the same
                ' schema set. The duplicate check below keeps the set from gaining the same
                ' dataset schema again.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is registered, the comparison is skipped
                ' and the schema is added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate in xs with
                        ' the same namespace is then written to s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for every candidate so bytes from an earlier, longer
                            ' candidate cannot remain past the end of the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. For example, if s1 holds 2048
                            ' bytes and a candidate writes 2050, the candidate is skipped without
                            ' reading a single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left each position at
                                ' its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops when the
                                ' bytes differ or when s1 reaches its end; the loop body is empty
                                ' because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1's position has reached its length, the candidate is
                                ' treated as identical. The type is returned without adding
                                ' dsSchema, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return inside the loop and
                        ' any exception thrown while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched in length and
                ' bytes, so the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFMatchingProcessRetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRetailRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn for one column and stays Nothing until it is
            ''' bound. The serialization constructor relies on InitVars to fill these fields from
            ''' the columns restored by the base.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnTranUnit As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetInvAmt As Global.System.Data.DataColumn
            
            Private columnUpfrontRate As Global.System.Data.DataColumn
            
            Private columnUpfrontCharge As Global.System.Data.DataColumn
            
            Private columnUpfrontRebate As Global.System.Data.DataColumn
            
            Private columnBankCharges As Global.System.Data.DataColumn
            
            Private columnGSTAmount As Global.System.Data.DataColumn
            
            Private columnCpgUpFrAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommRate As Global.System.Data.DataColumn
            
            Private columnCommAdj As Global.System.Data.DataColumn
            
            Private columnCpgCommAmt As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnServiceFee As Global.System.Data.DataColumn
            
            Private columnPRSSplit As Global.System.Data.DataColumn
            
            Private columnPRSOriUTFID As Global.System.Data.DataColumn
            
            Private columnPRSAccType As Global.System.Data.DataColumn
            
            Private columnSettleCurrency As Global.System.Data.DataColumn
            
            Private columnUnitRounding As Global.System.Data.DataColumn
            
            Private columnqCampaignCode As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless base constructor is used so this constructor can set TableName
                ' itself.
                MyBase.New
                Me.TableName = "spUTFMatchingProcessRetail"
                ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
                ' applied together once EndInit runs, not checked piece by piece.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table, which must belong to a DataSet, because
                ' its DataSet is read unconditionally below.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Values the source merely inherits stay inherited
                ' on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' dataset-level value to fall back to.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base restores the schema and rows from the serialized data. InitVars then
                ' points the column fields at the restored columns; without it every column
                ' property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the stored field as is, so indexing a row with it reads
            ''' that column directly rather than looking it up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSSplitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSSplit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSOriUTFIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSOriUTFID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitRoundingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitRounding
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps the property out of designer property
            ''' grids.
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
            ''' Casts the row at the given position to the typed row class. An index outside 0 to
            ''' Count - 1 makes the Rows collection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFMatchingProcessRetailRow
                Get
                    Return CType(Me.Rows(index),spUTFMatchingProcessRetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers receive the typed row and the DataRowAction of a pending change to this
            ''' table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowChanging As spUTFMatchingProcessRetailRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
