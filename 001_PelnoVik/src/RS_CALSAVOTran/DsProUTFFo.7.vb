' Provides two typed tables nested in the DsProUTFFo DataSet. The first part finishes the
' spGenIncomeDistribution table: it removes rows and describes the table to XML schema export. The
' second is the spEODUpdateReInvUnit table, with its constructors, column accessors, row indexer
' and row-adding methods. The spEODUpdateReInvUnit table keeps its DataColumn objects in fields so
' its typed properties need no name lookup. InitVars refreshes those fields from the Columns
' collection after deserialization and after cloning. Rows added through the typed Add method must
' follow the column order the table was built with.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spGenIncomeDistributionDataTable
            Inherits TypedTableBase(Of spGenIncomeDistributionRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenIncomeDistributionRow(ByVal row As spGenIncomeDistributionRow)
                ' DataRowCollection.Remove takes the row out of the table entirely rather than
                ' marking it Deleted, so a later adapter update sees no deletion for it; call
                ' Delete on the row instead when the removal must reach the database.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type with open content and two fixed attributes naming the DataSet
            ''' namespace and the table type. The column layout itself lives in the DataSet's
            ''' schema, which this method adds to xs as a side effect unless the comparison below
            ''' finds it already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' This DsProUTFFo instance is built only to read its Namespace and produce its
                ' schema; it holds no rows and is not kept.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First wildcard: elements from the XML Schema namespace, zero to unbounded.
                ' Setting MaxOccurs to Decimal.MaxValue is how the schema object model writes
                ' "unbounded", and Lax makes a validator check content only where it finds a
                ' declaration.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard needs exactly one element from the diffgram namespace, because
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1; that element holds the row
                ' data when the table is written as a diffgram.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader tell which DataSet namespace and which typed table
                ' an element belongs to; a valid document may not give them any other value.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenIncomeDistributionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for this target
                ' namespace; otherwise control falls through and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' dsSchema is written once into s1, and each candidate from the same
                        ' namespace is written into s2. s2 is truncated before every write so
                        ' bytes from an earlier, longer candidate do not linger.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap filter before the byte scan. For
                            ' example, a 1200-byte s1 and a 1180-byte candidate are skipped at
                            ' once. With 1200 bytes each, both positions are rewound to 0 and the
                            ' streams are read in step.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because each evaluation of the condition
                                ' reads one byte from each stream. Scanning stops when s1 reaches
                                ' its end or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has consumed s1 to its end, the candidate is taken
                                ' as already present and type is returned without adding dsSchema,
                                ' so the set does not receive a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no candidate was taken as
                ' matching; dsSchema is added and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spEODUpdateReInvUnitDataTable
            Inherits TypedTableBase(Of spEODUpdateReInvUnitRow)
            
            ''' <summary>
            ''' Sets the table name used by DataSet lookups and XML output, then runs InitClass
            ''' between BeginInit and EndInit so the table is flagged as initializing while its
            ''' structure is set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spEODUpdateReInvUnit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another DataTable but not its columns or rows. The
            ''' source must belong to a DataSet, because its DataSet's CaseSensitive, Locale and
            ''' Namespace are read for comparison. This constructor is Friend, so only code in the
            ''' same assembly can call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source differs from
                ' its own DataSet. Values left unset keep following whichever DataSet later holds
                ' this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two distinct CultureInfo
                ' objects that are both "en-US" count as equal and Locale is left unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied as they stand, whether or not they differ
                ' from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns and rows from info, and
            ''' InitVars then binds the column fields to them. Without that call every xColumn
            ''' property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each xColumn property returns the cached DataColumn field that InitVars binds by
            ''' name, so callers can use it with row indexers or expressions without a string
            ''' lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As DataColumn
                Get
                    Return Me.columnqEventID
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
            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReInvDateColumn() As DataColumn
                Get
                    Return Me.columnReInvDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReInvPriceColumn() As DataColumn
                Get
                    Return Me.columnReInvPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistPerUnitColumn() As DataColumn
                Get
                    Return Me.columnDistPerUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitColumn() As DataColumn
                Get
                    Return Me.columnTotalUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewUnitPriceColumn() As DataColumn
                Get
                    Return Me.columnNewUnitPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalDistColumn() As DataColumn
                Get
                    Return Me.columnTotalDist
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountColumn() As DataColumn
                Get
                    Return Me.columnNetAmount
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
            Public ReadOnly Property dtPayDateColumn() As DataColumn
                Get
                    Return Me.columndtPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntitlementDateColumn() As DataColumn
                Get
                    Return Me.columnEntitlementDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotDEColumn() As DataColumn
                Get
                    Return Me.columndTotDE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotTaxableIncColumn() As DataColumn
                Get
                    Return Me.columndTotTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotLocTaxColumn() As DataColumn
                Get
                    Return Me.columndTotLocTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotForTaxColumn() As DataColumn
                Get
                    Return Me.columndTotForTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotNonAllowExpColumn() As DataColumn
                Get
                    Return Me.columndTotNonAllowExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dTotNonTaxableIncColumn() As DataColumn
                Get
                    Return Me.columndTotNonTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dDistWTHTaxRateColumn() As DataColumn
                Get
                    Return Me.columndDistWTHTaxRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dWTHUnitColumn() As DataColumn
                Get
                    Return Me.columndWTHUnit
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
            Public ReadOnly Property MsgColumn() As DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(False) keeps it out of design-time property
            ''' grids.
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
            ''' Indexes Rows by position, from 0 to Count-1. An index outside that range throws from
            ''' DataRowCollection, and the CType cast assumes the row is a spEODUpdateReInvUnitRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spEODUpdateReInvUnitRow
                Get
                    Return CType(Me.Rows(index),spEODUpdateReInvUnitRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spEODUpdateReInvUnitRowChanging As spEODUpdateReInvUnitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spEODUpdateReInvUnitRowChanged As spEODUpdateReInvUnitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spEODUpdateReInvUnitRowDeleting As spEODUpdateReInvUnitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spEODUpdateReInvUnitRowDeleted As spEODUpdateReInvUnitRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere. DataRowCollection.Add throws if the row belongs to
            ''' another table or is already in this one, so pass a row that came from this table's
            ''' NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspEODUpdateReInvUnitRow(ByVal row As spEODUpdateReInvUnitRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can keep
            ''' working with the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspEODUpdateReInvUnitRow(ByVal qEventID As String, ByVal qStockCode As String, ByVal ExDate As Date, ByVal ReInvDate As Date, ByVal ReInvPrice As Double, ByVal DistPerUnit As Double, ByVal TotalUnit As Decimal, ByVal NewUnitPrice As Double, ByVal TotalDist As Decimal, ByVal NetAmount As Decimal, ByVal Status As String, ByVal dtPayDate As Date, ByVal EntitlementDate As Date, ByVal dTotDE As Decimal, ByVal dTotTaxableInc As Decimal, ByVal dTotLocTax As Decimal, ByVal dTotForTax As Decimal, ByVal dTotNonAllowExp As Decimal, ByVal dTotNonTaxableInc As Decimal, ByVal dDistWTHTaxRate As Decimal, ByVal dWTHUnit As Decimal, ByVal Remarks As String, ByVal Msg As String) As spEODUpdateReInvUnitRow
                ' NewRow gives a detached row of the typed class holding the table's column
                ' defaults; it is not in Rows until the Add below succeeds.
                Dim rowspEODUpdateReInvUnitRow As spEODUpdateReInvUnitRow = CType(Me.NewRow,spEODUpdateReInvUnitRow)
                ' ItemArray writes element i to the column at ordinal i, so these 23 values must
                ' match the table's column order, from qEventID at 0 to Msg at 22. Moving one
                ' column or argument shifts every later value into the wrong column or makes the
                ' type conversion fail.
                Dim columnValuesArray() As Object = New Object() {qEventID, qStockCode, ExDate, ReInvDate, ReInvPrice, DistPerUnit, TotalUnit, NewUnitPrice, TotalDist, NetAmount, Status, dtPayDate, EntitlementDate, dTotDE, dTotTaxableInc, dTotLocTax, dTotForTax, dTotNonAllowExp, dTotNonTaxableInc, dDistWTHTaxRate, dWTHUnit, Remarks, Msg}
                rowspEODUpdateReInvUnitRow.ItemArray = columnValuesArray
                ' If Add fails on a constraint, the exception propagates, the row stays detached
                ' and nothing is returned.
                Me.Rows.Add(rowspEODUpdateReInvUnitRow)
                Return rowspEODUpdateReInvUnitRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Base Clone creates the copy through CreateInstance, which is why the cast to
                ' this type succeeds. InitVars then rereads the column fields from the clone's own
                ' Columns, so its typed properties refer to the clone's columns.
                Dim cln As spEODUpdateReInvUnitDataTable = CType(MyBase.Clone,spEODUpdateReInvUnitDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance makes base operations that build a new table, such as
                ' Clone, produce this typed class instead of a plain DataTable.
                Return New spEODUpdateReInvUnitDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventID = MyBase.Columns("qEventID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnReInvDate = MyBase.Columns("ReInvDate")
                Me.columnReInvPrice = MyBase.Columns("ReInvPrice")
                Me.columnDistPerUnit = MyBase.Columns("DistPerUnit")
                Me.columnTotalUnit = MyBase.Columns("TotalUnit")
                Me.columnNewUnitPrice = MyBase.Columns("NewUnitPrice")
                Me.columnTotalDist = MyBase.Columns("TotalDist")
                Me.columnNetAmount = MyBase.Columns("NetAmount")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columndtPayDate = MyBase.Columns("dtPayDate")
                Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
                Me.columndTotDE = MyBase.Columns("dTotDE")
                Me.columndTotTaxableInc = MyBase.Columns("dTotTaxableInc")
                Me.columndTotLocTax = MyBase.Columns("dTotLocTax")
                Me.columndTotForTax = MyBase.Columns("dTotForTax")
                Me.columndTotNonAllowExp = MyBase.Columns("dTotNonAllowExp")
                Me.columndTotNonTaxableInc = MyBase.Columns("dTotNonTaxableInc")
                Me.columndDistWTHTaxRate = MyBase.Columns("dDistWTHTaxRate")
                Me.columndWTHUnit = MyBase.Columns("dWTHUnit")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnMsg = MyBase.Columns("Msg")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
