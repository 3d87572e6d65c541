' Defines two typed in-memory tables for the DsProGenUp data set: one whose rows hold four decimal
' fee values, and one whose rows hold pricing-input transaction fields, each with typed rows and
' column accessors. Columns are created once, and private column fields are pointed at them again
' by name whenever a table is cloned or restored, so the typed accessors and Add methods depend on
' that step having run. Row changes pass through the base DataTable handlers first and are then
' raised again as typed events. A shared schema method lets XML serialization describe the fee
' table, and it adds the data set's schema to a schema set only when no byte-identical schema with
' the same target namespace is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class spCalcUPPerfFeeDataTable
            Inherits TypedTableBase(Of spCalcUPPerfFeeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is committed; it carries the row
            ''' cast to spCalcUPPerfFeeRow and the DataRowAction taken from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcUPPerfFeeRowChanging As spCalcUPPerfFeeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the change has been applied and after the base
            ''' DataTable's own RowChanged event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcUPPerfFeeRowChanged As spCalcUPPerfFeeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row can still be read, before it is marked
            ''' deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcUPPerfFeeRowDeleting As spCalcUPPerfFeeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row has been marked deleted, so reading its
            ''' current values at that point fails.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcUPPerfFeeRowDeleted As spCalcUPPerfFeeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCalcUPPerfFeeRow(ByVal row As spCalcUPPerfFeeRow)
                ' The row must have come from this table's NewRow or NewspCalcUPPerfFeeRow and
                ' must still be detached, because DataRowCollection.Add throws for a row that
                ' belongs to another table or has already been added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can keep a
            ''' reference to the row that is now in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCalcUPPerfFeeRow(ByVal PerfFee As Decimal, ByVal GSTPerfFee As Decimal, ByVal PerfFeeC As Decimal, ByVal GSTPerfFeeC As Decimal) As spCalcUPPerfFeeRow
                ' NewRow creates the row through NewRowFromBuilder, which is why the cast to the
                ' typed row succeeds.
                Dim rowspCalcUPPerfFeeRow As spCalcUPPerfFeeRow = CType(Me.NewRow,spCalcUPPerfFeeRow)
                ' ItemArray assigns values by position, so this order must match the order in
                ' which InitClass adds the columns; for example, arguments 100, 10, 50 and 5 give
                ' PerfFee 100, GSTPerfFee 10, PerfFeeC 50 and GSTPerfFeeC 5.
                Dim columnValuesArray() As Object = New Object() {PerfFee, GSTPerfFee, PerfFeeC, GSTPerfFeeC}
                ' The values are set while the row is still detached, which the read-only columns
                ' permit; once the row is added, those columns can no longer be changed.
                rowspCalcUPPerfFeeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCalcUPPerfFeeRow)
                Return rowspCalcUPPerfFeeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure but not the rows, and it obtains the new
                ' instance through CreateInstance, which is why the cast holds.
                Dim cln As spCalcUPPerfFeeDataTable = CType(MyBase.Clone,spCalcUPPerfFeeDataTable)
                ' Points the clone's column fields at the clone's own DataColumn objects, looked
                ' up by name, so that its typed accessors read its own columns and not those of
                ' this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable.Clone and Copy call this method to create an empty instance, so any
                ' copy is of this derived type and not a plain DataTable.
                Return New spCalcUPPerfFeeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnPerfFee = MyBase.Columns("PerfFee")
                Me.columnGSTPerfFee = MyBase.Columns("GSTPerfFee")
                Me.columnPerfFeeC = MyBase.Columns("PerfFeeC")
                Me.columnGSTPerfFeeC = MyBase.Columns("GSTPerfFeeC")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column holds Decimal values, has no expression and is written as an XML
                ' element; the order in which they are added fixes their ItemArray positions.
                Me.columnPerfFee = New DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFee)
                Me.columnGSTPerfFee = New DataColumn("GSTPerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPerfFee)
                Me.columnPerfFeeC = New DataColumn("PerfFeeC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeC)
                Me.columnGSTPerfFeeC = New DataColumn("GSTPerfFeeC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPerfFeeC)
                ' The columns are marked read-only only after all four exist, so values can be
                ' supplied only while a row is detached, as in AddspCalcUPPerfFeeRow.
                Me.columnPerfFee.ReadOnly = true
                Me.columnGSTPerfFee.ReadOnly = true
                Me.columnPerfFeeC.ReadOnly = true
                Me.columnGSTPerfFeeC.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCalcUPPerfFeeRow() As spCalcUPPerfFeeRow
                ' Returns a new detached row with the typed shape; it joins the table only when
                ' passed to AddspCalcUPPerfFeeRow or Rows.Add.
                Return CType(Me.NewRow,spCalcUPPerfFeeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this method for every row it creates, so that each row in this
                ' table is an spCalcUPPerfFeeRow and the casts in the event overrides succeed.
                Return New spCalcUPPerfFeeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the row class to the base table so that arrays of rows it creates
                ' internally use the typed row.
                Return GetType(spCalcUPPerfFeeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event; the cast depends on every row being typed.
                MyBase.OnRowChanged(e)
                RaiseEvent spCalcUPPerfFeeRowChanged(Me, New spCalcUPPerfFeeRowChangeEvent(CType(e.Row,spCalcUPPerfFeeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same ordering as OnRowChanged; an exception thrown by a RowChanging subscriber
                ' stops the change before the typed event is raised.
                MyBase.OnRowChanging(e)
                RaiseEvent spCalcUPPerfFeeRowChanging(Me, New spCalcUPPerfFeeRowChangeEvent(CType(e.Row,spCalcUPPerfFeeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the base RowDeleted event, when the row is already in the Deleted
                ' state.
                MyBase.OnRowDeleted(e)
                RaiseEvent spCalcUPPerfFeeRowDeleted(Me, New spCalcUPPerfFeeRowChangeEvent(CType(e.Row,spCalcUPPerfFeeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised after the base RowDeleting event, while the row's values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent spCalcUPPerfFeeRowDeleting(Me, New spCalcUPPerfFeeRowChangeEvent(CType(e.Row,spCalcUPPerfFeeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCalcUPPerfFeeRow(ByVal row As spCalcUPPerfFeeRow)
                ' Rows.Remove deletes the row and accepts the deletion at once, so no pending
                ' delete remains for a later update to send; call Delete on the row instead when
                ' the deletion must be kept.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider method for this table: it returns a complex type
            ''' that describes the table and makes sure the data set's schema is in the supplied
            ''' set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is created only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, since Decimal.MaxValue means unbounded here, and uses lax validation
                ' so that an inline schema can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' because MaxOccurs keeps its default of 1, and it is validated laxly.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the data set namespace and the table type name, so a
                ' reader can match the XML back to this typed table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCalcUPPerfFeeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds schemas for this target
                ' namespace; otherwise the code goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is written to s1 once, and each candidate schema
                        ' is rewritten into s2 after SetLength(0) clears the previous candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips candidates that cannot be identical
                            ' before any bytes are read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time; for two 500-byte schemas
                                ' that first differ at byte 10, the loop stops with s1 at position
                                ' 11, which is not 500, so the code moves on to the next
                                ' candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched, so the type is
                                ' returned without adding a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' data set's schema is added and then the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAUPricingInputTrnDataTable
            Inherits TypedTableBase(Of BoAAAUPricingInputTrnRow)
            
            ''' <summary>
            ''' Each field holds one of this table's DataColumn objects for the typed accessors
            ''' below; a field is Nothing until it is assigned when the columns are created or bound
            ''' again by name.
            ''' </summary>
            Private columnqValDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnitsCreated As DataColumn
            
            Private columnUnitsReInvest As DataColumn
            
            Private columnUnitsRedeem As DataColumn
            
            Private columnUnitsBonus As DataColumn
            
            Private columnFlagUnitBonus As DataColumn
            
            Private columnFlagUnitOnly As DataColumn
            
            Private columnFlagRedeemUnitOnly As DataColumn
            
            Private columnDollarCreated As DataColumn
            
            Private columnDollarReinvest As DataColumn
            
            Private columnDollarRedeem As DataColumn
            
            Private columnDollarBonus As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnEqualCreditAmt As DataColumn
            
            Private columnEqualCreditUnit As DataColumn
            
            Private columnContRedeemAmt As DataColumn
            
            Private columnContRedeemUnit As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Names the table before its columns are built, so that anything created during
                ' setup sees the final table name.
                MyBase.New
                Me.TableName = "BoAAAUPricingInputTrn"
                ' BeginInit and EndInit enclose the column setup, so work that DataTable defers
                ' during initialization runs once, at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but none of its columns or rows;
            ''' table.DataSet must not be Nothing, because it is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides the value of its data set, so settings the source merely inherits stay
                ' inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so for example en-AU against en-US
                ' counts as a difference and is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they differ
                ' from the data set's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the schema and rows from the serialized data, and
                ' InitVars then points the column fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column accessors, this one returns the stored field, so it reflects
            ''' whatever column creation or InitVars last assigned; use these accessors in place of
            ''' column-name strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As DataColumn
                Get
                    Return Me.columnqValDate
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
            Public ReadOnly Property UnitsCreatedColumn() As DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReInvestColumn() As DataColumn
                Get
                    Return Me.columnUnitsReInvest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsRedeemColumn() As DataColumn
                Get
                    Return Me.columnUnitsRedeem
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitBonusColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitBonus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitOnly
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagRedeemUnitOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagRedeemUnitOnly
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarCreatedColumn() As DataColumn
                Get
                    Return Me.columnDollarCreated
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarReinvestColumn() As DataColumn
                Get
                    Return Me.columnDollarReinvest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarRedeemColumn() As DataColumn
                Get
                    Return Me.columnDollarRedeem
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarBonusColumn() As DataColumn
                Get
                    Return Me.columnDollarBonus
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored column as it is; the column's data type is whatever was set when
            ''' it was created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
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
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
                Get
                    Return Me.columnContRedeemAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
                Get
                    ' The last column accessor, following the same rule as the others: it is
                    ' Nothing until the columns have been built or bound again.
                    Return Me.columnContRedeemUnit
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted; Browsable(false) hides the property from designer property grids.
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
            ''' As the default property, it allows table(i) indexing; an index outside 0 to Count -
            ''' 1 throws from Rows(index), and reading values from a deleted row at that index
            ''' throws as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingInputTrnRow
                Get
                    ' The cast assumes that every row in the table is a BoAAAUPricingInputTrnRow.
                    Return CType(Me.Rows(index),BoAAAUPricingInputTrnRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
