' Defines, inside the DsProGenBo DataSet, two typed tables that hold account movement rows:
' sp_GenAccountMovementDataTable and sp_AccMovementDtlDataTable. A new table is built by its
' public constructor, which sets the table name and then runs InitClass inside BeginInit/EndInit
' to create the columns. Tables restored from serialization or made by Clone instead run InitVars,
' which looks up the existing columns by name and stores them in the cached column fields. Rows
' come out as typed row objects through NewRowFromBuilder, and each base row event is passed on as
' a typed event after the base handler runs. GetTypedTableSchema gives XmlSerializer a schema for
' the table and adds the DataSet's own schema to the schema set unless a matching one is already
' there.
Option Strict Off
Option Explicit On
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XmlSerializer call the shared GetTypedTableSchema
    ''' method for this table's schema instead of reflecting over its members, and Serializable
    ''' pairs with the protected SerializationInfo constructor below.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class sp_GenAccountMovementDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenAccountMovementRow)
        
        ''' <summary>
        ''' Cached column references, so the typed properties and rows reach a column without a name
        ''' lookup; InitClass fills them for a new table and InitVars refills them after
        ''' deserialization or Clone.
        ''' </summary>
        Private columnTrnDate As Global.System.Data.DataColumn
        
        Private columnTranID As Global.System.Data.DataColumn
        
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnAmountDR As Global.System.Data.DataColumn
        
        Private columnAmountCR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Amount is set read-only in InitClass, so once a row is in the table its value cannot be
        ''' changed through the row.
        ''' </summary>
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTranDesc As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass so the columns are added to an already named
            ' table; BeginInit/EndInit bracket the column setup as one initialization.
            MyBase.New
            Me.TableName = "sp_GenAccountMovement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table keeps its default and follows whatever
            ' DataSet it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name text, so two cultures with the same name count
            ' as equal even when they are different objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' DataSet-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialized data, which
            ' leaves the cached column fields empty; InitVars must run next or every typed column
            ' property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field rather than looking up Columns, so it returns Nothing
                ' until InitClass or InitVars has run.
                Return Me.columnTrnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked as deleted but
                ' not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenAccountMovementRow
            Get
                ' Casts the base row to the typed row; an index outside 0 to Count - 1 makes the
                ' Rows indexer throw before the cast happens.
                Return CType(Me.Rows(index),sp_GenAccountMovementRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the four DataTable row events: Changing and Deleting fire before the
        ''' change is applied, Changed and Deleted after; the overrides of OnRowChanging and the
        ''' others below raise them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenAccountMovementRowChanging As sp_GenAccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenAccountMovementRowChanged As sp_GenAccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenAccountMovementRowDeleting As sp_GenAccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenAccountMovementRowDeleted As sp_GenAccountMovementRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GenAccountMovementRow(ByVal row As sp_GenAccountMovementRow)
            ' The row must be one this table made (for example with Newsp_GenAccountMovementRow)
            ' and not yet added; Rows.Add rejects a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GenAccountMovementRow( _
                    ByVal TrnDate As Date,  _
                    ByVal TranID As String,  _
                    ByVal FundCode As String,  _
                    ByVal GLCode As String,  _
                    ByVal AmountDR As Double,  _
                    ByVal AmountCR As Double,  _
                    ByVal Amount As Double,  _
                    ByVal TranDesc As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As sp_GenAccountMovementRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail for
            ' rows made here.
            Dim rowsp_GenAccountMovementRow As sp_GenAccountMovementRow = CType(Me.NewRow,sp_GenAccountMovementRow)
            ' Values are mapped by position, so this order must match the order InitClass adds the
            ' columns; for example the seventh value lands in Amount and the tenth in KeyInDate.
            Dim columnValuesArray() As Object = New Object() {TrnDate, TranID, FundCode, GLCode, AmountDR, AmountCR, Amount, TranDesc, KeyInBy, KeyInDate}
            ' Setting ItemArray on the detached row checks each value against its column's type
            ' and MaxLength before the row joins the table.
            rowsp_GenAccountMovementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GenAccountMovementRow)
            Return rowsp_GenAccountMovementRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance made by CreateInstance;
            ' InitVars then reloads the clone's column fields from its own Columns by name, so
            ' they never point at the source table's columns.
            Dim cln As sp_GenAccountMovementDataTable = CType(MyBase.Clone,sp_GenAccountMovementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs an empty copy, so clones and copies stay
            ' of this typed class rather than plain DataTable.
            Return New sp_GenAccountMovementDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTrnDate = MyBase.Columns("TrnDate")
            Me.columnTranID = MyBase.Columns("TranID")
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnAmountDR = MyBase.Columns("AmountDR")
            Me.columnAmountCR = MyBase.Columns("AmountCR")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTranDesc = MyBase.Columns("TranDesc")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDate)
            Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranID)
            Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnAmountDR = New Global.System.Data.DataColumn("AmountDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDR)
            Me.columnAmountCR = New Global.System.Data.DataColumn("AmountCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCR)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTranDesc = New Global.System.Data.DataColumn("TranDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranDesc)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' 2147483647 is Integer.MaxValue, so TranID has no practical length limit.
            Me.columnTranID.MaxLength = 2147483647
            ' Strings longer than these limits (15, 30, 500 and 20 characters) are rejected when
            ' stored in FundCode, GLCode, TranDesc and KeyInBy; a 16-character FundCode raises an
            ' error.
            Me.columnFundCode.MaxLength = 15
            Me.columnGLCode.MaxLength = 30
            ' Read-only applies once a row is attached; changing Amount on a row already in the
            ' table raises an error.
            Me.columnAmount.ReadOnly = true
            Me.columnTranDesc.MaxLength = 500
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GenAccountMovementRow() As sp_GenAccountMovementRow
            ' The new row is detached and stays out of the table until passed to
            ' Addsp_GenAccountMovementRow or Rows.Add.
            Return CType(Me.NewRow,sp_GenAccountMovementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow path calls this, which is why every row in the table is a
            ' sp_GenAccountMovementRow; GetRowType below gives the base class the same type for
            ' typed row arrays.
            Return New sp_GenAccountMovementRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GenAccountMovementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first so the untyped RowChanged event is raised before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' The hidden Event-suffixed field holds the handler list and is Nothing while nobody
            ' is subscribed, so no event argument object is built in that case.
            If (Not (Me.sp_GenAccountMovementRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row and e.Action is passed on unchanged, for example
                ' Add for a newly added row or Change for an edit.
                RaiseEvent sp_GenAccountMovementRowChanged(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GenAccountMovementRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GenAccountMovementRowChanging(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GenAccountMovementRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GenAccountMovementRowDeleted(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GenAccountMovementRowDeletingEvent) Is Nothing) Then
                ' Raised before the row is marked deleted, while its current values can still be
                ' read.
                RaiseEvent sp_GenAccountMovementRowDeleting(Me, New sp_GenAccountMovementRowChangeEvent(CType(e.Row,sp_GenAccountMovementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GenAccountMovementRow(ByVal row As sp_GenAccountMovementRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it deleted,
            ' so no deletion is left in the table's change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway DataSet instance supplies the namespace value and the full schema.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to Decimal.MaxValue occurrences acts as unbounded, so any number of elements
            ' from the XML Schema namespace may appear, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the diffgram namespace is required, since MaxOccurs keeps
            ' its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed attribute values tie the type to this DataSet's namespace and to the table
            ' class name, so a reader can find the right typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GenAccountMovementDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are compared; when there are none,
            ' control skips straight to adding the DataSet schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema written once; s2 is reused for each existing schema
                ' in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the previous candidate's bytes so the length test and byte loop
                        ' see only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different written length are passed over without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams byte by byte and stops at the first pair that
                            ' differs or when s1 is used up; with two equal 200-byte streams it
                            ' runs 200 times and leaves s1.Position at 200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return, when the loop
                    ' ends without a match, and when writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema with this target namespace or when no existing one
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_AccMovementDtlDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
        
        ''' <summary>
        ''' Cached column references for this table, filled by the InitClass and InitVars calls in
        ''' the constructors below and returned by the column properties.
        ''' </summary>
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnTrnDate As Global.System.Data.DataColumn
        
        Private columnTranID As Global.System.Data.DataColumn
        
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnAmountDR As Global.System.Data.DataColumn
        
        Private columnAmountCR As Global.System.Data.DataColumn
        
        Private columnSumDBCR As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Same setup order as the first table: name first, then the columns built inside
            ' BeginInit/EndInit.
            MyBase.New
            Me.TableName = "sp_AccMovementDtl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' After the base constructor restores the serialized columns and rows, InitVars
            ' rebinds the cached column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, which is Nothing if no column of that name was bound.
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranID
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for this table, in before and after pairs for changes and for
        ''' deletions, using its own handler delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccMovementDtlRowChanging As sp_AccMovementDtlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccMovementDtlRowChanged As sp_AccMovementDtlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccMovementDtlRowDeleting As sp_AccMovementDtlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccMovementDtlRowDeleted As sp_AccMovementDtlRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
