' Part of a strongly typed DataSet: a shared routine that adds one table type's XML schema to an
' XmlSchemaSet, and typed row classes for several lookup tables and a GL chart table. Each row
' caches its owning typed table in its constructor. Each property then reads or writes the base
' DataRow indexer by that table's DataColumn, converting with CType. The financial institution and
' payment mode rows trap InvalidCastException on KeyInDate and KeyInBy and pair those columns with
' IsXNull and SetXNull methods; the other rows cast with no DBNull guard. The schema routine adds
' the dataset's schema only when no byte-identical copy is already registered under its target
' namespace.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
        
        ''' <summary>
        ''' Returns a complex type that describes LorvoVexFeeAccrualEOMHstDataTable as a wildcard
        ''' sequence plus two fixed attributes. As a side effect it registers the dataset's schema
        ''' in xs unless an identical one is already there. The same type object is returned on
        ''' every path; the only difference is whether xs grows. xs must not be Nothing, because
        ''' Contains is called on it before any other use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type is fully built before the schema check runs, so the check's outcome never
            ' changes what is returned.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence collects both wildcards in order and becomes the type's content model
            ' further down.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsCALSAVOAccounting is created on every call only to read its Namespace and its
            ' serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' First wildcard: zero or more elements from the W3C XML Schema namespace, with lax
            ' processing, so such elements are validated only when a declaration for them is
            ' available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value XmlSchemaParticle uses to mean an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: elements from the diffgram namespace. MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1, so exactly one such element is required, after any XML
            ' Schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the Namespace of the throwaway dataset created
            ' above, so the emitted type always carries that dataset's namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' tableTypeName is a literal, so renaming the table class also requires changing this
            ' string.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualEOMHstDataTable"
            type.Attributes.Add(attribute2)
            ' The Items order sets the element order in the content model: XML Schema elements
            ' first, then the diffgram element.
            type.Particle = sequence
            ' This dataset schema is the object that is compared and possibly added to xs below;
            ' the table type itself is never added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace;
            ' otherwise control goes straight to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the candidate schema's bytes, written once; s2 is a scratch buffer
                ' reused for each schema already in xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serialized once, outside the loop, because dsSchema does not change between
                    ' iterations.
                    dsSchema.Write(s1)
                    ' Schemas(namespace) yields every schema registered under that namespace, so
                    ' several candidates may be compared in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write discards the previous candidate's bytes
                        ' and pulls the position back to zero. Without it, a shorter schema
                        ' written after a longer one would keep the longer one's tail, and the
                        ' lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap precondition. Schemas of different byte lengths
                        ' cannot be identical, so they skip the byte scan.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because each Write left its position at the
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream and stops at the first
                            ' difference or at the end of s1. Example with two 5-byte streams that
                            ' differ at the third byte: bytes 0 and 1 match, the third read
                            ' differs, and s1.Position is left at 3. The check below then sees 3
                            ' <> 5 and moves to the next schema. If all five bytes match, the loop
                            ' ends with Position at 5.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position equal to the length means every byte matched, so an
                            ' identical schema is already in xs and is not added again.
                            If (s1.Position = s1.Length) Then
                                ' Returning inside the Try still runs the Finally block, so both
                                ' streams are closed on this path too.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on a match, when the loop runs out of
                    ' schemas, and when Write or the enumeration throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent, or when no registered schema matched byte for
            ' byte. In the second case another schema for the same target namespace is added
            ' alongside the ones that were compared.
            xs.Add(dsSchema)
            ' The same type object as the early return, so callers cannot tell from the result
            ' whether xs changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOAssetClassCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property uses it
        ''' to reach its DataColumn directly instead of looking the column up by name.
        ''' </summary>
        Private tableaaDORDAVIOAssetClassCalsavo As aaDORDAVIOAssetClassCalsavoDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly constructs rows, using the DataRowBuilder that a
        ''' DataTable supplies when it creates a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is available only after
            ' DataRow has been initialized from the builder.
            MyBase.New(rb)
            ' Casting once here means a builder from any other table type fails at construction,
            ' not on the first property access.
            Me.tableaaDORDAVIOAssetClassCalsavo = CType(Me.Table,aaDORDAVIOAssetClassCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                ' No DBNull guard: if the cell holds DBNull, the conversion's InvalidCastException
                ' reaches the caller unwrapped. The financial institution row's getters wrap the
                ' same kind of cast and raise StrongTypingException instead.
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn),String)
            End Get
            Set
                ' Writes through the DataRow indexer, so the row's change tracking and column
                ' events apply as they would for an untyped write.
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetClassDesc() As String
            Get
                ' Same direct cast as qAssetClass, so a DBNull description makes this getter
                ' throw.
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.AssetClassDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' This row has no IsKeyInDateNull method, so a caller cannot test for DBNull
                ' through the typed API before this cast runs.
                Return CType(Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' The value is boxed into the row. Because the parameter is a Date, this setter
                ' can never store DBNull; clearing the cell takes a direct indexer write.
                Me(Me.tableaaDORDAVIOAssetClassCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy here has the same unguarded cast as the other columns of this row.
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
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table for this row type, used by each accessor below to reach its column.
        ''' </summary>
        Private tableaaDORDAVIOFinancialInstCalsavo As aaDORDAVIOFinancialInstCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs before the cast, because Me.Table is set up by the base constructor.
            MyBase.New(rb)
            ' The cast requires the builder to come from an aaDORDAVIOFinancialInstCalsavoDataTable.
            Me.tableaaDORDAVIOFinancialInstCalsavo = CType(Me.Table,aaDORDAVIOFinancialInstCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFinancialInst() As String
            Get
                ' Unlike KeyInDate and KeyInBy below, this getter has no Try, so a DBNull
                ' identifier surfaces as a plain InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.qFinancialInstColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.qFinancialInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Also unguarded; only the two KeyIn columns of this row are treated as nullable
                ' by the typed API.
                Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    ' The Try only translates the exception and supplies no default value. A
                    ' DBNull cell still throws, now as StrongTypingException.
                    Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is kept as the inner exception. The message names
                    ' DBNull as the cause for any failed cast of this column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'aaDORDAVIOFinancialInstCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Accepts only a Date, so the value is never DBNull; SetKeyInDateNull is the typed
                ' way to clear the column.
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Same translation as KeyInDate: the inner exception is the cast failure, and
                    ' the message names the column and table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'aaDORDAVIOFinancialInstCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            ' Checking this first lets a caller read KeyInDate without catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' Convert.DBNull is DBNull.Value. After this call IsKeyInDateNull returns True, and
            ' the KeyInDate getter throws until a Date is assigned again.
            Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' Pairs with the KeyInBy getter in the same way IsKeyInDateNull pairs with KeyInDate.
            Return Me.IsNull(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' Clears KeyInBy to DBNull; the next read of KeyInBy then throws
            ' StrongTypingException.
            Me(Me.tableaaDORDAVIOFinancialInstCalsavo.KeyInByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFinGrouping1CalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning-table reference for this row type, assigned in the constructor below and read by
        ''' each property.
        ''' </summary>
        Private tableaaDORDAVIOFinGrouping1Calsavo As aaDORDAVIOFinGrouping1CalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the builder belongs to a different table
            ' type.
            Me.tableaaDORDAVIOFinGrouping1Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping1CalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                ' Direct cast to String with no DBNull handling, like every getter in this row.
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.qRptGrp1IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp1Desc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1DescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp1OthDesc() As String
            Get
                ' A third text column besides the identifier and RptGrp1Desc, read and written the
                ' same unguarded way.
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1OthDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.RptGrp1OthDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' This row has no IsKeyInDateNull or SetKeyInDateNull, so a DBNull cell can only
                ' be detected by calling IsNull on the column directly.
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping1Calsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning-table reference, set once in the constructor and used by every accessor below.
        ''' </summary>
        Private tableaaDORDAVIOFinGrouping2Calsavo As aaDORDAVIOFinGrouping2CalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' One-time cast of the owning table, so each property access after construction skips
            ' the conversion.
            Me.tableaaDORDAVIOFinGrouping2Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping2CalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp2ID() As String
            Get
                ' Unguarded cast: a DBNull identifier throws on read.
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.qRptGrp2IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.qRptGrp2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp2Desc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.RptGrp2DescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.RptGrp2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Same unguarded Date conversion as the grouping 1 row; no null helpers exist on
                ' this class.
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping2Calsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning-table reference, set in the constructor; all five properties index the row
        ''' through its columns.
        ''' </summary>
        Private tableaaDORDAVIOFinGroupingCalsavo As aaDORDAVIOFinGroupingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast binds this row to its table type for its whole lifetime.
            Me.tableaaDORDAVIOFinGroupingCalsavo = CType(Me.Table,aaDORDAVIOFinGroupingCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                ' Getter with no DBNull guard; the setter below stores the value unchanged.
                Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.qRptGrpIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGroupingCalsavo.qRptGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrpDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.RptGrpDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGroupingCalsavo.RptGrpDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGroupingCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamDesc() As String
            Get
                ' Another text column of this row, handled like RptGrpDesc.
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
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, used by the accessors and by the null helpers at the end of the
        ''' class.
        ''' </summary>
        Private tableaaDORDAVIOPaymentModeCalsavo As aaDORDAVIOPaymentModeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the builder to come from an aaDORDAVIOPaymentModeCalsavoDataTable.
            Me.tableaaDORDAVIOPaymentModeCalsavo = CType(Me.Table,aaDORDAVIOPaymentModeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                ' Unguarded, unlike KeyInDate and KeyInBy of this row, which wrap their cast.
                Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.qPaymentModeIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.qPaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentModeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.PaymentModeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.PaymentModeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    ' If the cell holds DBNull, the Date conversion throws, and the Catch below
                    ' rethrows it as StrongTypingException.
                    Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'aaDORDAVIOPaymentModeCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    ' Same pattern as KeyInDate: the cast failure is caught and wrapped.
                    Return CType(Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'aaDORDAVIOPaymentModeCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            ' Lets callers test for DBNull before reading KeyInDate and so avoid the exception.
            Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' Stores DBNull.Value; KeyInDate then throws on read until a Date is assigned.
            Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' True when KeyInBy holds DBNull, which is the case where its getter would throw.
            Return Me.IsNull(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            ' Clears KeyInBy to DBNull; the next read of KeyInBy then throws
            ' StrongTypingException.
            Me(Me.tableaaDORDAVIOPaymentModeCalsavo.KeyInByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAGLChartCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor; this Partial class is created from a BoAAAGLChartCalsavoDataTable's
        ''' row builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is available only after
            ' DataRow has been initialized.
            MyBase.New(rb)
            ' The cast requires the builder to come from a BoAAAGLChartCalsavoDataTable. Any other
            ' table type throws InvalidCastException here.
            Me.tableBoAAAGLChartCalsavo = CType(Me.Table,BoAAAGLChartCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                ' No DBNull guard on any getter of this class; a DBNull cell throws from the CType
                ' conversion.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.qGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MapGL() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.MapGLColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.MapGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationGL() As Boolean
            Get
                ' The conversion to Boolean also has no DBNull guard, so a DBNull cell throws
                ' rather than reading as False.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.ValuationGLColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.ValuationGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBType() As String
            Get
                ' Stored and returned as text; this row applies no check on its content.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.TBTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.TBTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                ' Each of the three grouping identifiers on this row is an independent String
                ' column, read and written with the same unguarded cast.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrpIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.qRptGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrp1IDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp2ID() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.qRptGrp2IDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.qRptGrp2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFlag() As Short
            Get
                ' The setter accepts only Short, so values written through it lie between -32768
                ' and 32767; the getter converts whatever the cell holds with CType.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.CashFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.CashFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlockFlag() As Short
            Get
                ' Same Short handling as CashFlag, with no DBNull guard.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.BlockFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.BlockFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpFlag() As Short
            Get
                ' Same Short handling as CashFlag, with no DBNull guard.
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.ExpFlagColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
