' Defines two typed ADO.NET tables nested in the DsProBndBo DataSet: one with five typed columns
' (a remarks string, an accounting date, a decimal amount and two six-character GL strings), and
' one that defines no columns at all. Each table makes the base DataTable create its own row class
' through NewRowFromBuilder and GetRowType, so the CType casts throughout succeed. InitVars
' rebinds the column fields by name and must run again whenever the base class builds a new column
' set, as after Clone or deserialization. The base DataTable row notifications are passed on as
' typed events that carry the typed row. The first table also supplies its own XML schema type and
' adds the DataSet schema to a schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class spUpdInvTypeCalcDataTable
        Inherits TypedTableBase(Of spUpdInvTypeCalcRow)
        
        
        
        
        
        ''' <summary>
        ''' The row should come from NewspUpdInvTypeCalcRow and still be detached, because
        ''' DataRowCollection.Add rejects a row that already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call, with values placed by position in InitClass column
        ''' order, for example ("Adj", someDate, 150.25D, "100100", "200200"). String values longer
        ''' than the column MaxLength, such as a seven-character OriGL, are rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUpdInvTypeCalcRow(ByVal Remarks As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal OriGL As String, ByVal NewGL As String) As spUpdInvTypeCalcRow
            Dim rowspUpdInvTypeCalcRow As spUpdInvTypeCalcRow = CType(Me.NewRow,spUpdInvTypeCalcRow)
            ' Swapping two entries would put values in the wrong columns or fail conversion, for
            ' example a text value landing in the Decimal Amount column.
            Dim columnValuesArray() As Object = New Object() {Remarks, AccDate, Amount, OriGL, NewGL}
            rowspUpdInvTypeCalcRow.ItemArray = columnValuesArray
            ' The row joins the table only here, which fires RowChanging and RowChanged with
            ' action Add and so the typed events raised below.
            Me.Rows.Add(rowspUpdInvTypeCalcRow)
            Return rowspUpdInvTypeCalcRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new table through CreateInstance and copies the schema
            ' into it, so InitVars then rebinds the column fields by name to the columns the clone
            ' actually holds.
            Dim cln As spUpdInvTypeCalcDataTable = CType(MyBase.Clone,spUpdInvTypeCalcDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a fresh table, so Clone and Copy produce
            ' this typed class rather than a plain DataTable.
            Return New spUpdInvTypeCalcDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name, and a name that is not found leaves its field as Nothing
        ''' instead of throwing, so renaming a column in InitClass means renaming it here too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnOriGL = MyBase.Columns("OriGL")
            Me.columnNewGL = MyBase.Columns("NewGL")
        End Sub
        
        ''' <summary>
        ''' Adds the five columns in the order that the positional add overload and ItemArray
        ''' follow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes each column a stored value, not a computed
            ' one, and MappingType.Element writes it as a child element in XML output.
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnOriGL = New DataColumn("OriGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriGL)
            Me.columnNewGL = New DataColumn("NewGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewGL)
            ' MaxLength applies only to the string columns: Remarks accepts up to 250 characters
            ' and each GL column up to 6.
            Me.columnRemarks.MaxLength = 250
            Me.columnOriGL.MaxLength = 6
            Me.columnNewGL.MaxLength = 6
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdInvTypeCalcRow() As spUpdInvTypeCalcRow
            ' Returns a detached row with column defaults, and it becomes part of the table only
            ' when passed to AddspUpdInvTypeCalcRow.
            Return CType(Me.NewRow,spUpdInvTypeCalcRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, so every row this table creates is a spUpdInvTypeCalcRow.
            Return New spUpdInvTypeCalcRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it allocates arrays of rows.
            Return GetType(spUpdInvTypeCalcRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged subscribers are notified before the
            ' typed ones.
            MyBase.OnRowChanged(e)
            ' Testing the backing delegate field avoids building the event arguments when no
            ' handler is attached.
            If (Not (Me.spUpdInvTypeCalcRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowChanged(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base notification first, then the typed event with the
            ' row cast to spUpdInvTypeCalcRow.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdInvTypeCalcRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowChanging(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row is marked deleted, so handlers that read its current values get
            ' DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdInvTypeCalcRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowDeleted(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdInvTypeCalcRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowDeleting(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
            ' DataRowCollection.Remove deletes and accepts the row at once, so no Deleted row
            ' remains to send back through a data adapter, while row.Delete would keep that
            ' pending state.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema complex type that describes this table for serialization, and as
        ''' a side effect ensures xs contains the owning DataSet schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProBndBo instance supplies both the namespace for the fixed attribute and
            ' the full DataSet schema.
            Dim ds As DsProBndBo = New DsProBndBo()
            ' The first wildcard allows any number of elements, from zero to unbounded, in the XML
            ' Schema namespace, with lax processing so that an inline schema can come first.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element in the
            ' diffgram namespace.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record which DataSet namespace and which table type the
            ' serialized data belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdInvTypeCalcDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A namespace that is already present may already hold this same schema, and adding a
            ' second copy would clash, so each candidate is compared first.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once and then compared with each candidate
                    ' in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from the previous candidate
                        ' out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter, since schemas of different sizes
                        ' cannot match byte for byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first byte that
                            ' differs or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Having read all of s1 counts as a match, so the type is returned
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early, finishes the loop
                    ' or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or when no existing schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_ECLUpdateMstSPPIDataTable
        Inherits TypedTableBase(Of sp_ECLUpdateMstSPPIRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that table initialization completes only
            ' after the full schema is in place.
            MyBase.New
            ' The table name identifies this table inside the DataSet and names its XML elements.
            Me.TableName = "sp_ECLUpdateMstSPPI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where it differs from the DataSet, so settings that
            ' match keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor rebuilds the columns from the serialized data, so InitVars must
            ' run afterwards.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Hidden from designer property grids, and it always equals Rows.Count.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ECLUpdateMstSPPIRow
            Get
                ' Indexes the base Rows collection, so an out-of-range index throws, and the cast
                ' holds because NewRowFromBuilder creates only typed rows.
                Return CType(Me.Rows(index),sp_ECLUpdateMstSPPIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only by the OnRow overrides below, each after the matching
        ''' base notification.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_ECLUpdateMstSPPIRowChanging As sp_ECLUpdateMstSPPIRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_ECLUpdateMstSPPIRowChanged As sp_ECLUpdateMstSPPIRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_ECLUpdateMstSPPIRowDeleting As sp_ECLUpdateMstSPPIRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_ECLUpdateMstSPPIRowDeleted As sp_ECLUpdateMstSPPIRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
            ' Like the other table's add method, this accepts only a detached row of this table's
            ' type.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
            ' The table defines no columns, so the value array is empty and the added row carries
            ' no data.
            Dim rowsp_ECLUpdateMstSPPIRow As sp_ECLUpdateMstSPPIRow = CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowsp_ECLUpdateMstSPPIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_ECLUpdateMstSPPIRow)
            Return rowsp_ECLUpdateMstSPPIRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' InitVars is still called after the base clone even though this table has no column
            ' fields to rebind.
            Dim cln As sp_ECLUpdateMstSPPIDataTable = CType(MyBase.Clone,sp_ECLUpdateMstSPPIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy create this typed class.
            Return New sp_ECLUpdateMstSPPIDataTable()
        End Function
        
        ''' <summary>
        ''' Has no column fields to bind because InitClass adds no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns, so rows of this table hold no values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
            ' Returns a detached row, which joins the table only through
            ' Addsp_ECLUpdateMstSPPIRow.
            Return CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes the base NewRow produce sp_ECLUpdateMstSPPIRow instances, which the casts in
            ' this class rely on.
            Return New sp_ECLUpdateMstSPPIRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_ECLUpdateMstSPPIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base notification runs before the typed event, and no event arguments are built
            ' when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_ECLUpdateMstSPPIRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_ECLUpdateMstSPPIRowChanged(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_ECLUpdateMstSPPIRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_ECLUpdateMstSPPIRowChanging(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this is raised, the row is already marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_ECLUpdateMstSPPIRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_ECLUpdateMstSPPIRowDeleted(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_ECLUpdateMstSPPIRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_ECLUpdateMstSPPIRowDeleting(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
            ' As in the first table, Remove both deletes and accepts the row, leaving no pending
            ' delete behind.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
