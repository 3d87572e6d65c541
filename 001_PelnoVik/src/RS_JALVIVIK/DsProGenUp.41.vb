' Defines, inside the typed DataSet DsProGenUp, a table of thirteen numeric columns whose values
' cannot be changed once a row has been added, plus typed row wrappers for two other tables.
' InitClass builds the columns in a fixed order, and InitVars re-binds the column fields by name,
' which Clone relies on. Rows come from NewRow, which the base DataTable routes to
' NewRowFromBuilder, and each row constructor caches its owning typed table so property accessors
' go straight to column objects. Change and delete notifications flow from the base DataTable
' overrides into typed events that carry the typed row. GetTypedTableSchema describes the table
' for XML schema export and adds the dataset schema to the caller's set unless a matching one is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnGetUmbrellaNAVDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetUmbrellaNAVRow)
            
            ''' <summary>
            ''' Attaches a row the caller has already built, normally one from
            ''' NewpBoAAAUPricingTrnGetUmbrellaNAVRow; DataRowCollection.Add throws if the row
            ''' already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnGetUmbrellaNAVRow(ByVal row As pBoAAAUPricingTrnGetUmbrellaNAVRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. Arguments map by position to the
            ''' columns in the order InitClass adds them, so NAV lands in the first column and
            ''' UnitRatio, the only Double, in the thirteenth.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnGetUmbrellaNAVRow(ByVal NAV As Decimal, ByVal NAVCrCn As Decimal, ByVal CrAdj As Decimal, ByVal CnAdj As Decimal, ByVal ReInvAdj As Decimal, ByVal IOPCRCNFXAdj As Decimal, ByVal NAVPool As Decimal, ByVal NAVCrCnPool As Decimal, ByVal CrAdjPool As Decimal, ByVal CnAdjPool As Decimal, ByVal ReInvAdjPool As Decimal, ByVal IOPCRCNFXAdjPool As Decimal, ByVal UnitRatio As Double) As pBoAAAUPricingTrnGetUmbrellaNAVRow
                Dim rowpBoAAAUPricingTrnGetUmbrellaNAVRow As pBoAAAUPricingTrnGetUmbrellaNAVRow = CType(Me.NewRow,pBoAAAUPricingTrnGetUmbrellaNAVRow)
                ' ItemArray assigns by position, so this order must match the column order
                ' exactly; swapping two Decimal arguments would silently store each value in the
                ' other's column with no type error.
                Dim columnValuesArray() As Object = New Object() {NAV, NAVCrCn, CrAdj, CnAdj, ReInvAdj, IOPCRCNFXAdj, NAVPool, NAVCrCnPool, CrAdjPool, CnAdjPool, ReInvAdjPool, IOPCRCNFXAdjPool, UnitRatio}
                ' Values are set while the row is still detached, which is what makes this work
                ' with every column marked ReadOnly: read-only columns refuse changes only once
                ' the row belongs to the table.
                rowpBoAAAUPricingTrnGetUmbrellaNAVRow.ItemArray = columnValuesArray
                ' Adding raises OnRowChanging and OnRowChanged with action Add, so the typed
                ' events below already see the filled values.
                Me.Rows.Add(rowpBoAAAUPricingTrnGetUmbrellaNAVRow)
                Return rowpBoAAAUPricingTrnGetUmbrellaNAVRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure but not the rows, and obtains the new instance
            ''' through CreateInstance, so the CType to this class succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pBoAAAUPricingTrnGetUmbrellaNAVDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnGetUmbrellaNAVDataTable)
                ' Re-points the typed column fields at the clone's own columns by name, so rows of
                ' the clone are read through the clone's column objects rather than those of the
                ' table that was copied.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh empty table of the same
            ''' kind, as in Clone, so copies stay this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBoAAAUPricingTrnGetUmbrellaNAVDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing collection instead of creating it, so
            ''' it fits a table whose columns already exist, such as a clone. A name that is absent
            ''' leaves its field Nothing, because the string indexer of DataColumnCollection returns
            ''' Nothing for unknown names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnNAVCrCn = MyBase.Columns("NAVCrCn")
                Me.columnCrAdj = MyBase.Columns("CrAdj")
                Me.columnCnAdj = MyBase.Columns("CnAdj")
                Me.columnReInvAdj = MyBase.Columns("ReInvAdj")
                Me.columnIOPCRCNFXAdj = MyBase.Columns("IOPCRCNFXAdj")
                Me.columnNAVPool = MyBase.Columns("NAVPool")
                Me.columnNAVCrCnPool = MyBase.Columns("NAVCrCnPool")
                Me.columnCrAdjPool = MyBase.Columns("CrAdjPool")
                Me.columnCnAdjPool = MyBase.Columns("CnAdjPool")
                Me.columnReInvAdjPool = MyBase.Columns("ReInvAdjPool")
                Me.columnIOPCRCNFXAdjPool = MyBase.Columns("IOPCRCNFXAdjPool")
                Me.columnUnitRatio = MyBase.Columns("UnitRatio")
            End Sub
            
            ''' <summary>
            ''' Creates the thirteen columns in the order that the positional Add overload and
            ''' ItemArray depend on; twelve are Decimal and UnitRatio is Double. MappingType.Element
            ''' makes each column serialize as a child element in XML.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression makes this a plain stored column rather than a
                ' computed one.
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnNAVCrCn = New Global.System.Data.DataColumn("NAVCrCn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVCrCn)
                Me.columnCrAdj = New Global.System.Data.DataColumn("CrAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAdj)
                Me.columnCnAdj = New Global.System.Data.DataColumn("CnAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCnAdj)
                Me.columnReInvAdj = New Global.System.Data.DataColumn("ReInvAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvAdj)
                Me.columnIOPCRCNFXAdj = New Global.System.Data.DataColumn("IOPCRCNFXAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIOPCRCNFXAdj)
                Me.columnNAVPool = New Global.System.Data.DataColumn("NAVPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVPool)
                Me.columnNAVCrCnPool = New Global.System.Data.DataColumn("NAVCrCnPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVCrCnPool)
                Me.columnCrAdjPool = New Global.System.Data.DataColumn("CrAdjPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAdjPool)
                Me.columnCnAdjPool = New Global.System.Data.DataColumn("CnAdjPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCnAdjPool)
                Me.columnReInvAdjPool = New Global.System.Data.DataColumn("ReInvAdjPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvAdjPool)
                Me.columnIOPCRCNFXAdjPool = New Global.System.Data.DataColumn("IOPCRCNFXAdjPool", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIOPCRCNFXAdjPool)
                Me.columnUnitRatio = New Global.System.Data.DataColumn("UnitRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitRatio)
                ' ReadOnly is applied only after every column exists. It blocks edits to rows
                ' already in the table, so values must be supplied before the row is added, as the
                ' positional Add overload does.
                Me.columnNAV.ReadOnly = true
                Me.columnNAVCrCn.ReadOnly = true
                Me.columnCrAdj.ReadOnly = true
                Me.columnCnAdj.ReadOnly = true
                Me.columnReInvAdj.ReadOnly = true
                Me.columnIOPCRCNFXAdj.ReadOnly = true
                Me.columnNAVPool.ReadOnly = true
                Me.columnNAVCrCnPool.ReadOnly = true
                Me.columnCrAdjPool.ReadOnly = true
                Me.columnCnAdjPool.ReadOnly = true
                Me.columnReInvAdjPool.ReadOnly = true
                Me.columnIOPCRCNFXAdjPool.ReadOnly = true
                Me.columnUnitRatio.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not in Rows until passed to
            ''' AddpBoAAAUPricingTrnGetUmbrellaNAVRow, and its fields must be set before that
            ''' because the columns are read-only afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnGetUmbrellaNAVRow() As pBoAAAUPricingTrnGetUmbrellaNAVRow
                ' NewRow ends in NewRowFromBuilder below, so the cast succeeds for rows made by
                ' this table.
                Return CType(Me.NewRow,pBoAAAUPricingTrnGetUmbrellaNAVRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for each row it creates, including rows it creates
            ''' while loading data, which keeps the rows of this table the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoAAAUPricingTrnGetUmbrellaNAVRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base DataTable the row type it uses when it builds arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAAUPricingTrnGetUmbrellaNAVRow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so untyped RowChanged handlers fire before the typed one; the
            ''' typed event object is built only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the hidden delegate Visual Basic keeps for the
                ' event; Nothing means no handler is attached.
                If (Not (Me.pBoAAAUPricingTrnGetUmbrellaNAVRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes each row of this table the
                    ' typed class; e.Action tells handlers what happened, such as Add or Change.
                    RaiseEvent pBoAAAUPricingTrnGetUmbrellaNAVRowChanged(Me, New pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetUmbrellaNAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed; an exception thrown from a typed RowChanging
            ''' handler propagates out of the edit, and the change is not applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAUPricingTrnGetUmbrellaNAVRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetUmbrellaNAVRowChanging(Me, New pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetUmbrellaNAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By now the row is in the Deleted state, so handlers that read its current values get
            ''' a DeletedRowInaccessibleException; only the Original version can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAUPricingTrnGetUmbrellaNAVRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetUmbrellaNAVRowDeleted(Me, New pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetUmbrellaNAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, while the row's current values are still
            ''' readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAUPricingTrnGetUmbrellaNAVRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetUmbrellaNAVRowDeleting(Me, New pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetUmbrellaNAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright instead of leaving it
            ''' marked Deleted, so no pending deletion remains for a later update to send; the row's
            ''' Delete method is the way to record one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAUPricingTrnGetUmbrellaNAVRow(ByVal row As pBoAAAUPricingTrnGetUmbrellaNAVRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table as an XML schema complex type for serializers and makes sure xs
            ''' contains the dataset's schema, adding it unless a byte-identical copy is already
            ''' registered under the same namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A separate dataset instance supplies both the namespace for the fixed attribute
                ' and the full schema that may be merged into xs.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' The first wildcard admits zero or more inline schema elements from the XML
                ' Schema namespace; Decimal.MaxValue as MaxOccurs stands for unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format in which a DataSet writes rows together with their change state; Lax
                ' validates only what it finds a schema for.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and the table class name,
                ' so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAUPricingTrnGetUmbrellaNAVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas registered under the same target namespace can be duplicates; when
                ' there are none, the comparison is skipped and the schema is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is serialized once into s1; each candidate is written into
                        ' s2, which SetLength(0) empties so one stream serves every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so only equal-length ones
                            ' are compared byte by byte. For example, with both 1200 bytes long
                            ' and the first difference at byte index 37, ReadByte leaves s1 at
                            ' position 38, which is not 1200, so the search moves to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match; returning here
                                ' leaves xs unchanged, so the same schema is not registered twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shared the namespace or none of those that did matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexUnitPricingSPTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The owning table, cast once at construction, so each property reads its column
            ''' object directly instead of looking the column up by name.
            ''' </summary>
            Private tableLorvoVexUnitPricingSPTrn As LorvoVexUnitPricingSPTrnDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLorvoVexUnitPricingSPTrn = CType(Me.Table,LorvoVexUnitPricingSPTrnDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValDate() As Date
                Get
                    ' There is no DBNull check here, so the ValDate cell must hold a date; a
                    ' DBNull cell makes the conversion throw InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.ValDateColumn),Date)
                End Get
                Set
                    ' Writes go through the row indexer, so the column's type check applies and,
                    ' for a row already in the table, each assignment outside BeginEdit raises its
                    ' own RowChanging and RowChanged.
                    Me(Me.tableLorvoVexUnitPricingSPTrn.ValDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Read without a null check, so callers must know the qFundCode cell holds a
                    ' value.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitPricingSPTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HiMarkPrice() As Double
                Get
                    ' Stored as Double, unlike the Decimal fee column; a DBNull cell makes this
                    ' conversion fail.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.HiMarkPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitPricingSPTrn.HiMarkPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FeeRebate() As Decimal
                Get
                    ' FeeRebate is kept as Decimal, so assigning it does not round the way a
                    ' Double would.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.FeeRebateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitPricingSPTrn.FeeRebateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Same precondition as ValDate: the cell must hold a date, or the conversion
                    ' throws.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitPricingSPTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Read without a null check, like the other getters of this row.
                    Return CType(Me(Me.tableLorvoVexUnitPricingSPTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitPricingSPTrn.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexUnitTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached owning table, typed so the accessors can reach qTranIDColumn,
            ''' CreateDateColumn and SettDateColumn without name lookups.
            ''' </summary>
            Private tableLorvoVexUnitTrn As LorvoVexUnitTrnDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLorvoVexUnitTrn = CType(Me.Table,LorvoVexUnitTrnDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranID() As String
                Get
                    ' The qTranID value is read with no DBNull check, so the cell must hold a
                    ' value.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.qTranIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitTrn.qTranIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreateDate() As Date
                Get
                    ' A DBNull in CreateDate makes this conversion to Date throw
                    ' InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.CreateDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitTrn.CreateDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettDate() As Date
                Get
                    ' SettDate has the same precondition as CreateDate; both dates are stored
                    ' independently, and nothing here relates one to the other.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.SettDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexUnitTrn.SettDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
