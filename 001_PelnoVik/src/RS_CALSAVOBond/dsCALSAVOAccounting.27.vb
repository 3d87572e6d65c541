' Gives typed access to the tables of a DataSet through two kinds of class: one nested table class
' builds an XML schema type that describes itself, and several row classes wrap DataRow storage in
' named, typed properties. Each row class stores its owning typed table in its constructor. Every
' property then reads or writes the row through a column object taken from that stored table, so
' the constructor must finish before any property is used. Some getters turn a failed cast on a
' DBNull value into a StrongTypingException and come with IsXNull and SetXNull methods. The other
' getters cast directly, so a DBNull there surfaces as an InvalidCastException.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
        
        ''' <summary>
        ''' Builds the complex type that stands for this table inside a schema set, and adds the
        ''' dataset's own schema to xs unless a byte-identical serialization is already registered
        ''' under the same target namespace. The returned type holds two wildcard particles and two
        ''' fixed attributes. The same type object is returned on both paths; only whether xs gained
        ''' a schema differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. No row data from it reaches the caller.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first particle admits any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue, which acts as unbounded. Lax processing validates them
            ' when a declaration is known and tolerates them otherwise.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second particle is a diffgram-namespace element. MinOccurs 1 makes it required,
            ' and MaxOccurs keeps its default of 1, so it appears exactly once after the schema
            ' elements.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' FixedValue pins these attributes: an instance that carries a different namespace or
            ' tableTypeName fails validation. A schema reader can use them to find the owning
            ' dataset namespace and the table class by name.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualEOMHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the dataset's full schema, and its TargetNamespace is
            ' the key for the duplicate check that follows.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing under that namespace, the whole comparison block is skipped
            ' and execution falls through to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema, while s2 is reused for each registered schema in
                ' turn. Both are closed in the Finally block.
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once, outside the loop, because it stays
                    ' the same across every comparison.
                    dsSchema.Write(s1)
                    ' Only schemas sharing the dataset's target namespace are compared; schemas in
                    ' other namespaces in xs play no part in the decision.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated before the next schema is written. Otherwise bytes from
                        ' a longer earlier schema would stay past the new end, and both the length
                        ' test and the byte walk would see stale data.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different byte lengths mean different serializations, so the byte walk
                        ' is skipped. For example, 2048 bytes against 2050 bytes goes straight to
                        ' the next registered schema.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left each position at its
                            ' end, and ReadByte would otherwise return -1 at once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time and stops either at the end
                            ' of s1 or at the first pair of bytes that differ. The body is empty
                            ' because the condition itself does the reading.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the walk was not stopped early, so the
                            ' registered schema is treated as identical and the type is returned
                            ' without adding a copy. With a mismatch on byte 40 of 2048, Position
                            ' is 40, this test fails and the outer loop tries the next schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return inside the loop
                    ' and any exception from Write. Both streams are therefore closed whether a
                    ' match was found or not.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or when no registered schema under it
            ' matched byte for byte.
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
        ''' Set once by the constructor. Every property then reaches its column objects through this
        ''' typed reference instead of casting Me.Table on each access.
        ''' </summary>
        Private tableaaDORDAVIOAssetClassCalsavo As aaDORDAVIOAssetClassCalsavoDataTable
        
        ''' <summary>
        ''' Friend, so rows come from a DataRowBuilder supplied by the framework rather than from
        ''' outside code. The cast requires the row's table to be an aaDORDAVIOAssetClassCalsavoDataTable;
        ''' any other table type makes it throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAssetClassCalsavo = CType(Me.Table,aaDORDAVIOAssetClassCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts the stored object straight to String, so a DBNull in this column throws
        ''' InvalidCastException rather than returning Nothing or an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn),String)
            End Get
            Set
                ' The write goes through the DataRow indexer, so the framework checks the value
                ' against the column's type and constraints and records the change in the row's
                ' state.
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetClassDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stored value is unboxed straight to Date, so a DBNull in this column throws
        ''' InvalidCastException, and this class has no null test of its own for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other getters in this class, it reads without a null guard; callers need the
        ''' column to hold a string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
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
        ''' Holds the typed owning table so the column accessors below resolve without recasting; it
        ''' is set only in the constructor.
        ''' </summary>
        Private tableaaDORDAVIOFinancialInstCalsavo As aaDORDAVIOFinancialInstCalsavoDataTable
        
        ''' <summary>
        ''' Requires the builder's table to be an aaDORDAVIOFinancialInstCalsavoDataTable; the cast
        ''' throws InvalidCastException otherwise, before any property can run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFinancialInstCalsavo = CType(Me.Table,aaDORDAVIOFinancialInstCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qFinancialInst and Description have no null wrapper, unlike KeyInDate and KeyInBy below,
        ''' so reading them on a DBNull raises a bare InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFinancialInst() As String
            Get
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
                ' A failed cast is rethrown as StrongTypingException with the original
                ' InvalidCastException kept as the inner exception. The message therefore names
                ' the column and table that held DBNull.
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KeyInDate' in table 'aaDORDAVIOFinancialInstCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Uses the same wrapping as KeyInDate. An empty string counts as a value and is
                ' returned as it is; only DBNull makes the cast fail.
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
        ''' Call this before reading KeyInDate to avoid the StrongTypingException. It returns True
        ''' only for DBNull, never for any particular date value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' Convert.DBNull is DBNull.Value. After this call IsKeyInDateNull returns True, and
            ' the KeyInDate getter throws until a date is written again.
            Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' This is the matching test for KeyInBy: True only when the column holds DBNull, in
            ' which case the getter above throws.
            Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' Clears KeyInBy to DBNull instead of an empty string, so IsKeyInByNull reports True
            ' afterwards.
            Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFinGrouping1CalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Set only by the constructor below; every accessor in this class depends on it holding
        ''' the typed table.
        ''' </summary>
        Private tableaaDORDAVIOFinGrouping1Calsavo As aaDORDAVIOFinGrouping1CalsavoDataTable
        
        ''' <summary>
        ''' The cast requires the row's table to be an aaDORDAVIOFinGrouping1CalsavoDataTable; any
        ''' other table type makes it throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFinGrouping1Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping1CalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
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
        ''' This is read with a direct cast like the rest of the class, so a row whose column holds
        ''' DBNull cannot be read through this property.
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
                ' The stored object is unboxed straight to Date, and no Is...Null helper exists in
                ' this class, so DBNull surfaces as InvalidCastException.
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
        ''' Holds the typed owning table, set once at construction and used by every column accessor
        ''' below.
        ''' </summary>
        Private tableaaDORDAVIOFinGrouping2Calsavo As aaDORDAVIOFinGrouping2CalsavoDataTable
        
        ''' <summary>
        ''' The cast requires the row's table to be an aaDORDAVIOFinGrouping2CalsavoDataTable, or it
        ''' throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFinGrouping2Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping2CalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp2ID() As String
            Get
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
                ' The stored object is unboxed directly to Date; a DBNull value fails this cast.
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
        ''' Holds the typed table that supplies the column objects; it is assigned only by the
        ''' constructor.
        ''' </summary>
        Private tableaaDORDAVIOFinGroupingCalsavo As aaDORDAVIOFinGroupingCalsavoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be an aaDORDAVIOFinGroupingCalsavoDataTable;
            ' any other table makes it throw InvalidCastException.
            Me.tableaaDORDAVIOFinGroupingCalsavo = CType(Me.Table,aaDORDAVIOFinGroupingCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamDesc() As String
            Get
                ' Like the other string getters here, it has no null guard, so DBNull in this
                ' column throws InvalidCastException.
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
        ''' Set once by the constructor and read by every property and null helper in this class.
        ''' </summary>
        Private tableaaDORDAVIOPaymentModeCalsavo As aaDORDAVIOPaymentModeCalsavoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be an aaDORDAVIOPaymentModeCalsavoDataTable;
            ' any other table makes it throw before the row is usable.
            Me.tableaaDORDAVIOPaymentModeCalsavo = CType(Me.Table,aaDORDAVIOPaymentModeCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                ' qPaymentModeID and PaymentModeDesc cast directly with no null wrapper, so only
                ' KeyInDate and KeyInBy have a DBNull-safe test in this class.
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
                Try 
                    ' A DBNull here fails the Date cast, and the catch below turns that failure
                    ' into a StrongTypingException that names this table.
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
                Try 
                    ' The same wrapping applies to KeyInBy: the InvalidCastException from a DBNull
                    ' is kept as the inner exception of the StrongTypingException.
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
            ' Check this before reading KeyInDate when the column may be empty. It is True only
            ' for DBNull.
            Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' Writes DBNull, not a default date, so KeyInDate reads throw until a new value is
            ' assigned.
            Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' Returns True only when KeyInBy holds DBNull; an empty string returns False.
            Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' After this call the KeyInBy getter throws StrongTypingException until a string is
            ' stored again.
            Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAGLChartCalsavoRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Assigns the typed table reference that every property below reads. The cast requires
            ' the row's table to be a BoAAAGLChartCalsavoDataTable, or it throws
            ' InvalidCastException.
            Me.tableBoAAAGLChartCalsavo = CType(Me.Table,BoAAAGLChartCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                ' The row's string columns, including qGLCode, are read by direct cast, so DBNull
                ' in any of them throws InvalidCastException.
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
                ' The stored object is unboxed to Boolean. A DBNull fails the cast, and no default
                ' False is substituted.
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
                ' This class has its own copy of qRptGrpID, qRptGrp1ID and qRptGrp2ID, alongside
                ' the same-named properties on the grouping row classes above; nothing in this
                ' class links a row here to those rows.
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
                ' CashFlag, BlockFlag and ExpFlag are each cast to Short with no null guard, so a
                ' row missing any of these flags cannot be read through these properties.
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
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
