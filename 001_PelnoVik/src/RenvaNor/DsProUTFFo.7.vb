' Defines two strongly typed tables nested in the DsProUTFFo DataSet. The first describes a
' 23-column reinvestment result set, and the second has no columns at all. Each table creates its
' own row type through NewRowFromBuilder, so rows obtained from NewRow or the indexer can be cast
' to the typed row. Each table also re-raises the base DataTable row events as typed events after
' the base handlers have run. GetTypedTableSchema is the schema hook named by
' XmlSchemaProviderAttribute for XML serialization, and it registers the DataSet schema in the
' caller's set once. The second table's public constructor wraps InitClass in BeginInit and
' EndInit, so columns exist before rows are created.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spEODUpdateReInvUnitDataTable
            Inherits TypedTableBase(Of spEODUpdateReInvUnitRow)
            
            ''' <summary>
            ''' Builds the column layout in a fixed order, and that order is the ordinal each value
            ''' takes in ItemArray. Element mapping writes each value as a child element in XML, and
            ''' the Nothing expression leaves every column as stored data rather than computed data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventID = New DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' Date-typed columns reject values that cannot convert to DateTime, and the same
                ' holds for the other typed columns; the failure surfaces as an ArgumentException
                ' when a row field is set.
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnReInvDate = New DataColumn("ReInvDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvDate)
                ' Per-unit prices and rates here use Double, while totals and amounts further down
                ' use Decimal. Code that moves values between these columns must convert
                ' explicitly, because Option Strict is off and implicit narrowing will silently
                ' round.
                Me.columnReInvPrice = New DataColumn("ReInvPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvPrice)
                Me.columnDistPerUnit = New DataColumn("DistPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistPerUnit)
                Me.columnTotalUnit = New DataColumn("TotalUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnit)
                Me.columnNewUnitPrice = New DataColumn("NewUnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnitPrice)
                Me.columnTotalDist = New DataColumn("TotalDist", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDist)
                Me.columnNetAmount = New DataColumn("NetAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmount)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columndtPayDate = New DataColumn("dtPayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtPayDate)
                Me.columnEntitlementDate = New DataColumn("EntitlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntitlementDate)
                Me.columndTotDE = New DataColumn("dTotDE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotDE)
                Me.columndTotTaxableInc = New DataColumn("dTotTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotTaxableInc)
                Me.columndTotLocTax = New DataColumn("dTotLocTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotLocTax)
                Me.columndTotForTax = New DataColumn("dTotForTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotForTax)
                Me.columndTotNonAllowExp = New DataColumn("dTotNonAllowExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotNonAllowExp)
                Me.columndTotNonTaxableInc = New DataColumn("dTotNonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndTotNonTaxableInc)
                Me.columndDistWTHTaxRate = New DataColumn("dDistWTHTaxRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndDistWTHTaxRate)
                Me.columndWTHUnit = New DataColumn("dWTHUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndWTHUnit)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                ' Only string columns get a MaxLength, and setting a longer value throws. For
                ' example, a 21-character qEventID, or a Status of 6 characters against the limit
                ' of 5, is refused at assignment rather than at database update.
                Me.columnqEventID.MaxLength = 20
                Me.columnqStockCode.MaxLength = 50
                Me.columnStatus.MaxLength = 5
                Me.columnRemarks.MaxLength = 100
                Me.columnMsg.MaxLength = 1000
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspEODUpdateReInvUnitRow() As spEODUpdateReInvUnitRow
                ' Returns a detached row with column defaults. It is not part of the table until
                ' it is passed to Rows.Add, and the cast succeeds only because NewRowFromBuilder
                ' below creates the typed row.
                Return CType(Me.NewRow,spEODUpdateReInvUnitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row the table creates, whether new, loaded
                ' or cloned, is of the typed row class.
                Return New spEODUpdateReInvUnitRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds row arrays, such as
                ' the results of Select.
                Return GetType(spEODUpdateReInvUnitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before the typed event fires. The cast is valid because every row in this table
                ' comes from NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent spEODUpdateReInvUnitRowChanged(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before the change is committed, so an exception thrown by a subscriber
                ' propagates out of the edit and aborts it.
                MyBase.OnRowChanging(e)
                RaiseEvent spEODUpdateReInvUnitRowChanging(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires the row is in the Deleted state, and reading its current
                ' values throws DeletedRowInaccessibleException. Subscribers must read
                ' DataRowVersion.Original instead.
                RaiseEvent spEODUpdateReInvUnitRowDeleted(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spEODUpdateReInvUnitRowDeleting(Me, New spEODUpdateReInvUnitRowChangeEvent(CType(e.Row,spEODUpdateReInvUnitRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespEODUpdateReInvUnitRow(ByVal row As spEODUpdateReInvUnitRow)
                ' Removes the row outright, unlike Delete, which marks it for deletion. A removed
                ' row leaves no change to send to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Describes the table to XmlSerializer as a sequence of two wildcard elements: any
                ' number of XML Schema elements for an inline schema, then exactly one diffgram
                ' element. Two fixed attributes identify the DataSet namespace and this table
                ' type.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and serializable schema, and
                ' no data is read from it.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value must match the nested class name, and a rename has to change
                ' both together.
                attribute2.FixedValue = "spEODUpdateReInvUnitDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Avoids adding the DataSet schema twice. Each schema already registered under the
                ' same target namespace is compared by its serialized bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            ' Truncating the buffer lets one stream be reused for every candidate
                            ' schema, without leftover bytes from a longer previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte-by-byte comparison, because schemas
                            ' of different serialized size cannot be the same.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first read where the two bytes differ. The loop body is
                                ' intentionally empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the schema is
                                ' treated as already registered and the type is returned without
                                ' calling xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched. For
                ' example, the first call adds the schema, and a second call with the same set
                ' finds the identical bytes and returns at the earlier Return.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spResetIncomeDistributionDataTable
            Inherits TypedTableBase(Of spResetIncomeDistributionRow)
            
            ''' <summary>
            ''' The name set here is what XML and data sources use to identify the table. InitClass
            ''' runs between BeginInit and EndInit so constraints and events wait until the
            ''' definition is complete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spResetIncomeDistribution"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the table settings and no columns or rows. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the source's DataSet, so otherwise
            ''' the values stay inherited. The source table must belong to a DataSet, since
            ''' table.DataSet is dereferenced unconditionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name through ToString, so two distinct CultureInfo
                ' objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized stream, and
            ''' InitVars must run afterwards to rebind any column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spResetIncomeDistributionRow
                Get
                    ' Indexes by position in the Rows collection. An index outside 0 to Count
                    ' minus 1 makes the underlying collection throw.
                    Return CType(Me.Rows(index),spResetIncomeDistributionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events carry the row already cast, and they are raised from the On...
            ''' overrides below after the base events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowChanging As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowChanged As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowDeleting As spResetIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spResetIncomeDistributionRowDeleted As spResetIncomeDistributionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspResetIncomeDistributionRow(ByVal row As spResetIncomeDistributionRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspResetIncomeDistributionRow() As spResetIncomeDistributionRow
                ' With no columns the value array is empty, so the new row carries no data. It is
                ' added before being returned, and a caller gets a row that is already attached.
                Dim rowspResetIncomeDistributionRow As spResetIncomeDistributionRow = CType(Me.NewRow,spResetIncomeDistributionRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowspResetIncomeDistributionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspResetIncomeDistributionRow)
                Return rowspResetIncomeDistributionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' the typed table succeeds. InitVars then binds the copy's own column fields, and
                ' only the structure is cloned, not the rows.
                Dim cln As spResetIncomeDistributionDataTable = CType(MyBase.Clone,spResetIncomeDistributionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Must return this typed class, because Clone and the base copy logic depend on it
                ' to keep the typed type.
                Return New spResetIncomeDistributionDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table defines no columns, so there are no column fields to rebind
            ''' after cloning or deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Defines no columns, so rows of this table hold no values and ItemArray is always
            ''' empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspResetIncomeDistributionRow() As spResetIncomeDistributionRow
                ' Returns a detached typed row that still has to be added with
                ' AddspResetIncomeDistributionRow or Rows.Add.
                Return CType(Me.NewRow,spResetIncomeDistributionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Creates the typed row for every base NewRow call, which keeps the casts in this
                ' class valid.
                Return New spResetIncomeDistributionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base table create typed arrays of spResetIncomeDistributionRow when it
                ' returns row sets.
                Return GetType(spResetIncomeDistributionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Runs the base RowChanged first, then raises the typed event with the same row
                ' and action.
                RaiseEvent spResetIncomeDistributionRowChanged(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A subscriber that throws here stops the pending change, because the exception
                ' leaves the change operation before it completes.
                RaiseEvent spResetIncomeDistributionRowChanging(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row is already in the Deleted state, so subscribers may only read its
                ' original version.
                RaiseEvent spResetIncomeDistributionRowDeleted(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before deletion is applied, and throwing from a subscriber prevents the
                ' row from being marked Deleted.
                RaiseEvent spResetIncomeDistributionRowDeleting(Me, New spResetIncomeDistributionRowChangeEvent(CType(e.Row,spResetIncomeDistributionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespResetIncomeDistributionRow(ByVal row As spResetIncomeDistributionRow)
                ' Detaches the row immediately instead of marking it Deleted, so no delete is
                ' recorded for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
