' Holds more pieces of the typed DsProGenAc DataSet: one table class's delete, remove and XML
' schema members, plus three typed row classes. When a row is being deleted, the table runs the
' base DataTable handling first and then raises its own typed event with the row cast to its row
' class. GetTypedTableSchema builds the XML type that describes the table. It adds the dataset's
' schema to the caller's schema set unless an identical one is already there. Each row class keeps
' its owning typed table in a field, and each property reads or writes one cell through that
' table's column object.
Option Strict Off
Option Explicit On


Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAACFundPoolAssignedDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACFundPoolAssignedRow)
            
            ''' <summary>
            ''' Runs when a row of this table is about to be deleted. The untyped notification comes
            ''' first, then the typed event, so handlers of both see the row before the deletion
            ''' completes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base DataTable handler raises the standard RowDeleting event, so skipping
                ' this call would silence handlers attached to the untyped event.
                MyBase.OnRowDeleting(e)
                ' In VB the hidden event backing field is Nothing while no handler is attached.
                ' This check avoids building event arguments no one will receive.
                If (Not (Me.BoAAAACFundPoolAssignedRowDeletingEvent) Is Nothing) Then
                    ' The cast assumes the deleting row belongs to the typed row class of this
                    ' table. e.Action is passed through unchanged, so handlers see the same action
                    ' the base event reported.
                    RaiseEvent BoAAAACFundPoolAssignedRowDeleting(Me, New BoAAAACFundPoolAssignedRowChangeEvent(CType(e.Row,BoAAAACFundPoolAssignedRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes a row from this table's Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACFundPoolAssignedRow(ByVal row As BoAAAACFundPoolAssignedRow)
                ' DataRowCollection.Remove takes the row out entirely instead of marking it
                ' Deleted. The row therefore has no pending deletion left for a later GetChanges
                ' or adapter update to find.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used to serialize this table on its own. The type is a
            ''' sequence of XSD elements followed by one diffgram element, and carries two fixed
            ''' attributes naming the dataset namespace and the table type. The dataset's schema is
            ''' also added to xs unless an identical copy is already present, so repeated calls do
            ''' not add duplicates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' type is the value returned on every path. Everything below only configures it or
                ' decides whether xs needs the dataset schema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema. No data from a caller's dataset is used.
                Dim ds As DsProGenAc = New DsProGenAc()
                ' The first wildcard lets the payload carry inline XSD schema elements before the
                ' data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the schema part optional. MaxOccurs set to Decimal.MaxValue
                ' acts as unbounded, so any number of schema elements may appear.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, a validator checks wildcard content only when it has a
                ' declaration for it and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard is for the diffgram element that holds the row data with its
                ' change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, means exactly one diffgram
                ' element must follow the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute takes its value from the dataset, so it follows
                ' any change to the dataset's Namespace.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The tableTypeName attribute is a string literal. Renaming the table class does
                ' not update it, so the two must be kept in step by hand.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACFundPoolAssignedDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are added, giving the order
                ' schema elements first, then diffgram.
                type.Particle = sequence
                ' The dataset schema is compared below by its serialized bytes, not by object
                ' identity.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas sharing the dataset's target namespace can be duplicates. If none
                ' share it, the comparison is skipped and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema, written once. s2 is reused as a scratch buffer
                    ' for each candidate already in the set.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema registered under the same target namespace, since
                        ' several may share one namespace.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so its length
                            ' below reflects only the current candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal byte length is checked first as a cheap filter. For example, a
                            ' 120-byte dataset schema and a 118-byte candidate are rejected
                            ' without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Writing left both streams at their ends. They are rewound so the
                                ' byte comparison starts at offset zero.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or on the first unequal pair. For two identical 120-byte
                                ' schemas the loop runs 120 times and leaves s1.Position at 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves xs unchanged, so the same schema is
                                    ' not registered twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every exit path, including a failed Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or no candidate matched. The dataset
                ' schema is then registered so the returned type's fixed namespace attribute can
                ' be resolved against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAACFundStrategyRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table, already cast to its typed class, so every property can reach
            ''' its DataColumn objects directly instead of looking columns up by name.
            ''' </summary>
            Private tableBoAAAACFundStrategy As BoAAAACFundStrategyDataTable
            
            ''' <summary>
            ''' Row constructor, taking the DataRowBuilder that DataRow needs to attach the row to
            ''' its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table. Me.Table is only available
                ' after this call, which is why the cast comes second.
                MyBase.New(rb)
                ' The cast fails when the builder belongs to any table other than a
                ' BoAAAACFundStrategyDataTable, so these rows can only live in that table.
                Me.tableBoAAAACFundStrategy = CType(Me.Table,BoAAAACFundStrategyDataTable)
            End Sub
            
            ''' <summary>
            ''' Every getter in this class converts the raw cell with CType. A cell holding DBNull
            ''' cannot become a Date, Double or String and raises InvalidCastException instead of
            ''' returning a default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StrategyDate() As Date
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.StrategyDateColumn),Date)
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's column-change events
                    ' and converts the value to the column's DataType before storing it.
                    Me(Me.tableBoAAAACFundStrategy.StrategyDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCode() As String
                Get
                    ' Reads the cell through the cached column object, avoiding a lookup by name
                    ' on every call.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.uFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.uFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CashPool and the numbered pools are Double, a binary floating-point type. A value
            ''' such as 0.1 is stored only approximately, so exact equality tests on these figures
            ''' can fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashPool() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.CashPoolColumn),Double)
                End Get
                Set
                    ' Each setter writes one cell only. Changing a pool here does not recompute
                    ' PoolTotal or any other column.
                    Me(Me.tableBoAAAACFundStrategy.CashPoolColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool2() As Double
                Get
                    ' Pool2 through Pool10 share this same read and write pattern, differing only
                    ' in the column object used.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool2Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool3() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool3Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool4() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool4Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool5() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool5Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool5Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool6() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool6Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool6Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool7() As Double
                Get
                    ' The getter raises the same InvalidCastException on DBNull as the other
                    ' pools, so a caller that may meet an empty Pool7 needs to check for DBNull
                    ' first.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool7Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool7Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool8() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool8Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool8Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool9() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool9Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool9Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Pool10() As Double
                Get
                    ' Pool10 is the last of the Double pool columns, and ExtraPool below is typed
                    ' as String.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.Pool10Column),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.Pool10Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtraPool() As String
                Get
                    ' Although named like the pools, ExtraPool is read as a String, so it cannot
                    ' be added into numeric sums without a conversion.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.ExtraPoolColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.ExtraPoolColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PoolTotal() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.PoolTotalColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.PoolTotalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    ' CloseFlag is read as a String. Any comparison against it is therefore case-
                    ' and length-sensitive text matching, not a Boolean test.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.CloseFlagColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.CloseFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate comes back as a Date value, and the getter throws when the cell is
                    ' DBNull.
                    Return CType(Me(Me.tableBoAAAACFundStrategy.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAACFundStrategy.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableBoAAAACFundStrategy.KeyInByColumn),String)
                End Get
                Set
                    ' Assigning KeyInBy changes the row's state to Modified if the row was
                    ' Unchanged, as with any write through the DataRow indexer.
                    Me(Me.tableBoAAAACFundStrategy.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAACUnitPricingTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for this row class, giving the accessors below direct access to
            ''' its column objects.
            ''' </summary>
            Private tableBoAAAACUnitPricingTrn As BoAAAACUnitPricingTrnDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row to BoAAAACUnitPricingTrnDataTable, so creating it from
                ' any other table's builder throws here.
                Me.tableBoAAAACUnitPricingTrn = CType(Me.Table,BoAAAACUnitPricingTrnDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' ValueDate and LastValueDate are separate columns. Reading one never consults
                    ' the other.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastValueDate() As Date
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.LastValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.LastValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCode() As String
                Get
                    ' The uFundCode name also appears in the other two row classes, but each
                    ' instance reads only its own table's column.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.uFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.uFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastNAV() As Decimal
                Get
                    ' The monetary columns from here on are Decimal. Base-10 values such as 0.1
                    ' are held exactly, unlike the Double columns in this class.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.LastNAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.LastNAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAV() As Decimal
                Get
                    ' GAV and NAV are each stored in their own column and returned as stored.
                    ' Nothing here computes one from the other or from the fees.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.GAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.GAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.NAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.NAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgtFee() As Decimal
                Get
                    ' MgtFee is a Decimal amount, while MgtFeeRate further down is a Double.
                    ' Combining them needs a conversion, which Option Strict Off lets happen
                    ' implicitly.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFee() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewCapital() As Decimal
                Get
                    ' NewCapital and NewUnits are independent cells. Setting one leaves the other
                    ' and NAVPerUnit unchanged.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.NewCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.NewCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewUnits() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.NewUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.NewUnitsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAVPerUnit() As Decimal
                Get
                    ' NAVPerUnit is Decimal, but BuyPrice and SellPrice below are Double. A
                    ' per-unit value of 1.2345 copied into a price passes through binary floating
                    ' point.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.NAVPerUnitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.NAVPerUnitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyPrice() As Double
                Get
                    ' BuyPrice and SellPrice read as Double and throw InvalidCastException when
                    ' their cell is DBNull.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.BuyPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.BuyPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellPrice() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.SellPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.SellPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsBF() As Decimal
                Get
                    ' The BF and CF columns from UnitsBF through TrusteeFeeCF are separate stored
                    ' values. Writing a BF value does not move it into the matching CF column or
                    ' the reverse.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.UnitsBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.UnitsBFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsCF() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.UnitsCFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.UnitsCFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapitalBF() As Decimal
                Get
                    ' CapitalBF follows the same Decimal read pattern as the other balance
                    ' columns.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.CapitalBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.CapitalBFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgtFeeBF() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeBFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeBF() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeBFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapitalCF() As Decimal
                Get
                    ' Assigning CapitalCF stores only this cell, so any total built from the other
                    ' CF columns has to be worked out by the caller.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.CapitalCFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.CapitalCFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgtFeeCF() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeCFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeCFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeCF() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeCFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeCFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MgtFeeRate and TrusteeFeeRate are Double. They are read as stored, with no scaling
            ''' applied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgtFeeRate() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.MgtFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeRate() As Double
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.TrusteeFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Margin() As Double
                Get
                    ' Margin is a Double, read and written unchanged, with no range check in this
                    ' accessor.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.MarginColumn),Double)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.MarginColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Check1() As Decimal
                Get
                    ' Check1 is a Decimal column read as stored. This class never compares it with
                    ' any other value.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.Check1Column),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.Check1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PubPriceRnding() As Integer
                Get
                    ' PubPriceRnding is read through CType to Integer, so the stored cell value
                    ' must convert to Integer or the read fails.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.PubPriceRndingColumn),Integer)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.PubPriceRndingColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    ' As in the strategy row, CloseFlag is plain text, so any comparison against
                    ' it is a string comparison.
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.CloseFlagColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAACUnitPricingTrn.CloseFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.KeyInDateColumn),Date)
                End Get
                Set
                    ' Setting KeyInDate goes through the indexer, so the table's column-change
                    ' events fire before the value is stored.
                    Me(Me.tableBoAAAACUnitPricingTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableBoAAAACUnitPricingTrn.KeyInByColumn),String)
                End Get
                Set
                    ' KeyInBy is the last property of this row class and follows the same String
                    ' pattern as uFundCode and CloseFlag.
                    Me(Me.tableBoAAAACUnitPricingTrn.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaAAAACFundCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for this row class, used by its three text properties.
            ''' </summary>
            Private tableaaAAAACFundCalsavo As aaAAAACFundCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row to an aaAAAACFundCalsavoDataTable, so a builder from any
                ' other table fails here. Its three String getters also throw InvalidCastException
                ' when the cell holds DBNull.
                Me.tableaaAAAACFundCalsavo = CType(Me.Table,aaAAAACFundCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' uFundCode here is this table's own column and is separate from the uFundCode columns
            ''' of the other two row classes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCode() As String
                Get
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.uFundCodeColumn),String)
                End Get
                Set
                    ' The setter goes through the DataRow indexer, so the table's column-change
                    ' events fire for this write.
                    Me(Me.tableaaAAAACFundCalsavo.uFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundName() As String
                Get
                    ' uFundName is read as stored, with no trimming or case change.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.uFundNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaAAAACFundCalsavo.uFundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property uFundCurrency() As String
                Get
                    ' uFundCurrency is read as stored, with no check against any list of
                    ' currencies.
                    Return CType(Me(Me.tableaaAAAACFundCalsavo.uFundCurrencyColumn),String)
                End Get
                Set
                    ' As with the other setters, writing through the indexer marks an Unchanged
                    ' row as Modified.
                    Me(Me.tableaaAAAACFundCalsavo.uFundCurrencyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
