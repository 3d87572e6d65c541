' Extends a typed accounting DataSet with an XML schema builder for one table and strongly typed
' row classes for several lookup tables and a GL chart table. A DataRowBuilder creates each row,
' and the row keeps a typed reference to its owning table. Each property reads or writes the row's
' value through that table's column objects and converts it to String, Date, Boolean or Short on
' read. Some rows catch a failed KeyInDate or KeyInBy cast, rethrow it as StrongTypingException
' and offer Is...Null and Set...Null helpers; the others let the raw cast error reach the caller.
' GetTypedTableSchema describes the table as an XML complex type and adds the dataset schema to a
' caller's schema set unless a byte-identical copy is already registered there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Xml.Schema

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
            
            ''' <summary>
            ''' Builds an XML complex type that describes this table for serialization and makes
            ''' sure the caller's schema set holds the dataset's schema. The returned type has a
            ''' sequence of two wildcard elements and two fixed attributes. The type is returned on
            ''' every path, so the only difference between paths is whether xs gains a schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema; none of its tables or rows are touched.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from 0 up to Decimal.MaxValue, which stands for unbounded. Lax processing
                ' validates them only where a declaration can be found.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs at least one element from the diffgram namespace.
                ' MaxOccurs keeps its default of 1, so exactly one such element fits here.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixing the namespace attribute to the dataset's own namespace ties the table
                ' description back to the dataset schema that is added to xs below.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The table type name is a literal string, so it does not follow a rename of the
                ' table class.
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualEOMHstDataTable"
                type.Attributes.Add(attribute2)
                ' The order of items in the sequence is the order the elements must appear in, so
                ' the schema wildcard comes before the diffgram wildcard.
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The duplicate scan runs only when xs already holds some schema for this target
                ' namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the dataset schema once. s2 is reused for every registered
                    ' candidate, so the two serializations can be compared as raw bytes.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' A schema set can hold more than one schema per target namespace, so
                        ' every schema under this namespace is checked, not just the first.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write keeps leftover bytes from a longer
                            ' earlier candidate out of the length and byte comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. A candidate of any other
                            ' length cannot be identical, so it is skipped without reading bytes.
                            If (s1.Length = s2.Length) Then
                                ' Writing left both positions at the end of the stream, so both
                                ' are rewound before the byte-by-byte scan.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops at the
                                ' first unequal pair or when s1 is used up. For example, with two
                                ' 120-byte schemas whose 50th bytes differ, s1 stops at position
                                ' 50, the check below fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reached its end, so the scan found no earlier difference. The
                                ' schema counts as already registered, and the type is returned
                                ' without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' These Close calls sit in Finally, so both streams are released on the
                        ' early Return from inside the loop as well as when Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte. The freshly built dataset schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOAssetClassCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor. Every property
            ''' below reaches its column through this field instead of looking columns up by name.
            ''' </summary>
            Private tableaaDORDAVIOAssetClassCalsavo As aaDORDAVIOAssetClassCalsavoDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly can create rows, through a DataRowBuilder. The
            ''' DebuggerNonUserCode attribute makes the debugger step over these members when only
            ''' user code is shown.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is available once the base constructor has run. The cast throws if the
                ' builder belongs to a table of another type, so a row can't be bound to the wrong
                ' table class.
                Me.tableaaDORDAVIOAssetClassCalsavo = CType(Me.Table,aaDORDAVIOAssetClassCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    ' This getter has no DBNull handling. A null value here makes the String
                    ' conversion throw InvalidCastException directly to the caller.
                    Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn),String)
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, which stores the value and
                    ' updates the row's state. This class adds no checks of its own.
                    Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AssetClassDesc() As String
                Get
                    ' Same unguarded String read as qAssetClass, so a DBNull description also
                    ' reaches the caller as InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The Object-to-Date conversion throws on DBNull. No IsKeyInDateNull helper
                    ' exists in this row class, so callers can't test for null through the typed
                    ' API first.
                    Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is read without a null guard, just like KeyInDate in this class.
                    Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOFinancialInstCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for this row. The properties and null helpers below all read
            ''' their column objects from it.
            ''' </summary>
            Private tableaaDORDAVIOFinancialInstCalsavo As aaDORDAVIOFinancialInstCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row to its financial institution table type. The column
                ' accessors below depend on it succeeding.
                Me.tableaaDORDAVIOFinancialInstCalsavo = CType(Me.Table,aaDORDAVIOFinancialInstCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFinancialInst() As String
                Get
                    ' Unguarded String read. If the stored value is DBNull, InvalidCastException
                    ' escapes unchanged.
                    Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.qFinancialInstColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinancialInstCalsavo.qFinancialInstColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' Description, like the key, has no null guard, so only KeyInDate and KeyInBy
                    ' get the StrongTypingException wrapper in this class.
                    Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinancialInstCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull value makes the Date conversion throw InvalidCastException. It is
                    ' caught and rethrown as StrongTypingException, which names the column and
                    ' table and keeps the original error as the inner exception.
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table 'aaDORDAVIOFinancialInstCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting any Date replaces a previous DBNull, so IsKeyInDateNull returns
                    ' False afterwards.
                    Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Same wrapping as KeyInDate. A DBNull KeyInBy surfaces as
                    ' StrongTypingException, not as a raw cast error.
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table 'aaDORDAVIOFinancialInstCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Check this before reading KeyInDate to avoid the StrongTypingException. IsNull tests
            ''' the row's current value for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' Stores System.Convert.DBNull, so IsKeyInDateNull returns True afterwards and the
                ' KeyInDate getter throws until a date is assigned again.
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Guards the KeyInBy getter in the same way IsKeyInDateNull guards KeyInDate.
                Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' Clearing to DBNull makes the next KeyInBy read throw StrongTypingException until
                ' a string is set again.
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOFinGrouping1CalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for this grouping row, assigned once during construction.
            ''' </summary>
            Private tableaaDORDAVIOFinGrouping1Calsavo As aaDORDAVIOFinGrouping1CalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The row's table must be the first grouping table type, or this cast throws and
                ' the row is never completed.
                Me.tableaaDORDAVIOFinGrouping1Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping1CalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp1ID() As String
                Get
                    ' Unguarded read. DBNull in this key column throws InvalidCastException from
                    ' the String conversion.
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.qRptGrp1IDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.qRptGrp1IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp1Desc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1DescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1DescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A second description column read the same way as RptGrp1Desc, with no null handling.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp1OthDesc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1OthDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1OthDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Date conversion without a null guard. This row offers no IsKeyInDateNull, so
                    ' a DBNull value can only be found by catching the exception or reading the
                    ' underlying column directly.
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOFinGrouping2CalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for the second grouping row, set in the constructor and used
            ''' by every property.
            ''' </summary>
            Private tableaaDORDAVIOFinGrouping2Calsavo As aaDORDAVIOFinGrouping2CalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast fixes which table's column objects the properties use.
                Me.tableaaDORDAVIOFinGrouping2Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping2CalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp2ID() As String
                Get
                    ' Unguarded String read of the key column. DBNull surfaces as
                    ' InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.qRptGrp2IDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.qRptGrp2IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp2Desc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.RptGrp2DescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.RptGrp2DescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Unguarded Date read. Unlike the payment mode and financial institution rows,
                    ' no StrongTypingException wrapper or null helper exists here.
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOFinGroupingCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for the base grouping row, used by all five properties.
            ''' </summary>
            Private tableaaDORDAVIOFinGroupingCalsavo As aaDORDAVIOFinGroupingCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds this row to its own grouping table type, whose column objects the
                ' properties index with.
                Me.tableaaDORDAVIOFinGroupingCalsavo = CType(Me.Table,aaDORDAVIOFinGroupingCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    ' Unguarded String read. A DBNull key throws InvalidCastException to the
                    ' caller.
                    Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.qRptGrpIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGroupingCalsavo.qRptGrpIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrpDesc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.RptGrpDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGroupingCalsavo.RptGrpDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Unguarded Date read of KeyInDate, so DBNull throws the plain cast exception.
                    Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Declared after KeyInBy but read and written the same way: a plain String conversion
            ''' with no DBNull guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamDesc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.IslamDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFinGroupingCalsavo.IslamDescColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOPaymentModeCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for payment mode rows, assigned once by the constructor.
            ''' </summary>
            Private tableaaDORDAVIOPaymentModeCalsavo As aaDORDAVIOPaymentModeCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast to the payment mode table type gives the typed column objects used
                ' below and in the null helpers.
                Me.tableaaDORDAVIOPaymentModeCalsavo = CType(Me.Table,aaDORDAVIOPaymentModeCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentModeID() As String
                Get
                    ' Unguarded read. The key column has no null helper, so a DBNull key throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.qPaymentModeIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPaymentModeCalsavo.qPaymentModeIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentModeDesc() As String
                Get
                    ' The description is read without a null guard, unlike the two audit columns
                    ' below.
                    Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.PaymentModeDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPaymentModeCalsavo.PaymentModeDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' DBNull makes the Date conversion fail. The InvalidCastException is wrapped
                    ' in a StrongTypingException that names KeyInDate and this table.
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table 'aaDORDAVIOPaymentModeCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Same wrapper for KeyInBy. Test IsKeyInByNull first to avoid the exception.
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table 'aaDORDAVIOPaymentModeCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                ' Returns True when the stored KeyInDate is DBNull, which is exactly when the
                ' getter above would throw.
                Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' After this call IsKeyInDateNull returns True until a date is assigned through
                ' the setter.
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' Pairs with SetKeyInByNull. True means the KeyInBy getter would throw
                ' StrongTypingException.
                Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' Writes DBNull, not an empty string, so IsKeyInByNull sees the column as null.
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoAAAGLChartCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' This class is partial. The typed table field assigned here is declared elsewhere in
            ''' the class and used by every property below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails if the builder's table is not the GL chart table type, so rows
                ' can't be bound to another table's columns.
                Me.tableBoAAAGLChartCalsavo = CType(Me.Table,BoAAAGLChartCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qGLCode() As String
                Get
                    ' Unguarded String read of the GL code. DBNull throws InvalidCastException
                    ' from the conversion.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.qGLCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.qGLCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MapGL() As String
                Get
                    ' Same unguarded String conversion as qGLCode.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.MapGLColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.MapGLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValuationGL() As Boolean
                Get
                    ' Boolean conversion of the stored Object. A stored Boolean is simply unboxed,
                    ' and a numeric value converts as nonzero to True, 0 to False. DBNull throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.ValuationGLColumn),Boolean)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.ValuationGLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    ' Plain String read with no DBNull handling.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.TBTypeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.TBTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    ' The grouping key properties here are String reads without null guards. A
                    ' null in any of them throws when read.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrpIDColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.qRptGrpIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp1ID() As String
                Get
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrp1IDColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.qRptGrp1IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp2ID() As String
                Get
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrp2IDColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.qRptGrp2IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashFlag() As Short
                Get
                    ' CType to Short converts rather than only unboxing. A stored Integer 1 reads
                    ' as 1, a stored value of 40000 exceeds 32767 and raises OverflowException,
                    ' and DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.CashFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.CashFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BlockFlag() As Short
                Get
                    ' Same Short conversion and overflow range as CashFlag. No null helper exists
                    ' for it.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.BlockFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.BlockFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpFlag() As Short
                Get
                    ' Same Short conversion as the other flags. Values outside -32768 to 32767
                    ' overflow on read.
                    Return CType(Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
