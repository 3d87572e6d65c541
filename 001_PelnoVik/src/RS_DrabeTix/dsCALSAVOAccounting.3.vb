' Defines, inside the dsCALSAVOAccounting dataset, typed DataTable classes for a payment-mode
' table and a GL chart table, each with fixed columns, typed row access and typed row events. Rows
' come from NewRow, which the base table routes through NewRowFromBuilder, so every row is of the
' typed class and the casts in the indexer, Find and the event overrides hold. The column fields
' are filled in one of two ways: InitClass creates the columns and constraints on a fresh table,
' while InitVars rebinds the fields by name to columns that already exist after a clone or
' deserialization, so both must use the same names. The OnRow overrides let the base table do its
' work first and then raise the typed events. GetTypedTableSchema describes the table for XML
' serialization and adds the dataset's schema to the caller's set unless an identical copy is
' already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleting below with the row cast to the typed class; handlers run
            ''' before the deletion takes effect, so the row's values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowDeleting As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row is marked Deleted, so handlers should not expect
            ''' its current values to be readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowDeleted As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOPaymentModeCalsavoRow(ByVal qPaymentModeID As String, ByVal PaymentModeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOPaymentModeCalsavoRow
                Dim rowaaDORDAVIOPaymentModeCalsavoRow As aaDORDAVIOPaymentModeCalsavoRow = CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
                ' Positions in this array map to columns by index: 0 qPaymentModeID, 1
                ' PaymentModeDesc, 2 KeyInDate, 3 KeyInBy, so reordering the columns in InitClass
                ' would silently misplace these values.
                Dim columnValuesArray() As Object = New Object() {qPaymentModeID, PaymentModeDesc, KeyInDate, KeyInBy}
                rowaaDORDAVIOPaymentModeCalsavoRow.ItemArray = columnValuesArray
                ' A duplicate qPaymentModeID or an empty PaymentModeDesc causes this add to fail,
                ' and the row is then never returned to the caller.
                Me.Rows.Add(rowaaDORDAVIOPaymentModeCalsavoRow)
                Return rowaaDORDAVIOPaymentModeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentModeID(ByVal qPaymentModeID As String) As aaDORDAVIOPaymentModeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qPaymentModeID}),aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without the rows and builds the new object
                ' through CreateInstance, so the cast succeeds; the column fields on the copy stay
                ' empty until InitVars binds them.
                Dim cln As aaDORDAVIOPaymentModeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOPaymentModeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets the base Clone and Copy produce this
                ' type instead of a plain DataTable.
                Return New aaDORDAVIOPaymentModeCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnPaymentModeDesc = MyBase.Columns("PaymentModeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqPaymentModeID = New DataColumn("qPaymentModeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnPaymentModeDesc = New DataColumn("PaymentModeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentModeDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes qPaymentModeID the primary key, which FindByqPaymentModeID
                ' needs because Rows.Find requires one.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPaymentModeID}, true))
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.Unique = true
                ' Limits payment mode IDs to 5 characters, so "ABCDE" is accepted while "ABCDEF"
                ' is rejected.
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnPaymentModeDesc.AllowDBNull = false
                Me.columnPaymentModeDesc.MaxLength = 50
                ' KeyInBy and KeyInDate keep the default AllowDBNull, so unlike the ID and
                ' description they may be left empty.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOPaymentModeCalsavoRow() As aaDORDAVIOPaymentModeCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Lets the table build rows of the typed class. Without it, the casts to
                ' aaDORDAVIOPaymentModeCalsavoRow elsewhere would fail.
                Return New aaDORDAVIOPaymentModeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, so arrays of rows it builds are
                ' of the typed class.
                Return GetType(aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event, and the cast cannot fail because NewRowFromBuilder creates every row.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanged(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is applied; the base OnRowChanging runs first, then typed
                ' handlers get the same row and action.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanging(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleted(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, then typed Deleting handlers see the row before its
                ' state changes.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleting(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
                ' Rows.Remove drops the row at once instead of marking it Deleted, so no pending
                ' deletion is left for a later save; calling Delete on the row keeps that record.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The inline schema part is optional and unbounded, from zero up to
                ' Decimal.MaxValue occurrences.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one DiffGram element is required, so data written for this type must
                ' carry one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the dataset's own Namespace, read from a fresh
                ' dsCALSAVOAccounting instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOPaymentModeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Adds the dataset schema to the caller's set only when no identical copy is
                ' there, so the same schema is not registered twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once; each schema already in the set
                        ' for that target namespace is then written to s2 and compared byte by
                        ' byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so bytes from the previous schema
                            ' cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte compare;
                            ' equal lengths rewind both streams to the start.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1; reaching the end counts as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A match returns the type without adding dsSchema, leaving
                                    ' the set unchanged.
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
                ' Reached when the set holds nothing for the target namespace or no serialized
                ' schema matched, so the dataset schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGLChartCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLChartCalsavoRow)
            
            ''' <summary>
            ''' These column fields back the Column properties below; they are set when the
            ''' constructor calls InitClass or when deserialization calls InitVars.
            ''' </summary>
            Private columnqGLCode As DataColumn
            
            Private columnMapGL As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnValuationGL As DataColumn
            
            Private columnTBType As DataColumn
            
            Private columnqRptGrpID As DataColumn
            
            Private columnqRptGrp1ID As DataColumn
            
            Private columnqRptGrp2ID As DataColumn
            
            Private columnCashFlag As DataColumn
            
            Private columnBlockFlag As DataColumn
            
            Private columnExpFlag As DataColumn
            
            Private columnUPRelatedGL As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGLChartCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value, so otherwise this table keeps following whatever dataset it
                ' ends up in.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names instead of by reference.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As DataColumn
                Get
                    ' Like the other Column properties, this returns Nothing if the fields have
                    ' not been bound yet.
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MapGLColumn() As DataColumn
                Get
                    Return Me.columnMapGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuationGLColumn() As DataColumn
                Get
                    Return Me.columnValuationGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BlockFlagColumn() As DataColumn
                Get
                    Return Me.columnBlockFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpFlagColumn() As DataColumn
                Get
                    Return Me.columnExpFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPRelatedGLColumn() As DataColumn
                Get
                    Return Me.columnUPRelatedGL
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that remain until
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLChartCalsavoRow
                Get
                    ' Uses the same indexing as Rows, so a deleted row may be returned, and an
                    ' index outside 0 to Count minus 1 throws.
                    Return CType(Me.Rows(index),BoAAAGLChartCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the matching OnRow overrides with the row cast to BoAAAGLChartCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowChanging As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change to a row has been applied, with the row cast to
            ''' BoAAAGLChartCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowChanged As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowDeleting As BoAAAGLChartCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
