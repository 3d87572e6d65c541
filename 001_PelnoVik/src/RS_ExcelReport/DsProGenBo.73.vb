' Defines typed DataTable classes nested in the DsProGenBo DataSet: one whose rows carry a fund
' code, stock code, master ID, parcel ID, maturity date, purchase yield and investment type, and
' the start of a second table named sp_EodValMethod_Main. Column objects are created and added in
' InitClass and kept in fields. InitVars rebinds those fields by column name after a clone or
' deserialization, so the typed accessors point at the table's live columns. Row edits pass
' through the base DataTable, whose overridden notification hooks re-raise them as typed events.
' GetTypedTableSchema supplies an XML schema type and adds the DataSet's schema to the caller's
' schema set unless its byte comparison finds a matching copy already there.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
        Inherits TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
        
        ''' <summary>
        ''' The column accessors return fields that only InitClass or InitVars assign, so they give
        ''' Nothing if read before either has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so it
                ' can exceed the number of rows a caller would consider live.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMstDistinctByFundStockMasterIDRow
            Get
                ' The cast always holds because NewRowFromBuilder makes every row of this table
                ' the typed class; an index outside 0 to Count - 1 throws from the row collection.
                Return CType(Me.Rows(index),sp_GetMstDistinctByFundStockMasterIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow overrides, each after the matching
        ''' base notification has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowChanging As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowChanged As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowDeleting As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstDistinctByFundStockMasterIDRowDeleted As sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetMstDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow)
            ' Rows.Add throws if the row already belongs to this table or to another one, so pass
            ' a row from Newsp_GetMstDistinctByFundStockMasterIDRow that has not been added yet.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetMstDistinctByFundStockMasterIDRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal ParcelID As String, ByVal MaturityDate As Date, ByVal PurchaseYTM As Double, ByVal qInvType As String) As sp_GetMstDistinctByFundStockMasterIDRow
            ' The row is created detached, filled, then attached, so the Changing and Changed
            ' events fire once for the add with all values already in place.
            Dim rowsp_GetMstDistinctByFundStockMasterIDRow As sp_GetMstDistinctByFundStockMasterIDRow = CType(Me.NewRow,sp_GetMstDistinctByFundStockMasterIDRow)
            ' ItemArray assigns by position, so this array must follow the order in which
            ' InitClass adds the columns; qFundCode comes first and qInvType last.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qMasterID, ParcelID, MaturityDate, PurchaseYTM, qInvType}
            ' A string longer than its column's MaxLength fails here; for example, a 16-character
            ' qFundCode exceeds the limit of 15. MaturityDate and PurchaseYTM are value types, so
            ' this overload cannot store DBNull in them.
            rowsp_GetMstDistinctByFundStockMasterIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetMstDistinctByFundStockMasterIDRow)
            Return rowsp_GetMstDistinctByFundStockMasterIDRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the column
            ' structure, but the copy's column fields are still unset at this point.
            Dim cln As sp_GetMstDistinctByFundStockMasterIDDataTable = CType(MyBase.Clone,sp_GetMstDistinctByFundStockMasterIDDataTable)
            ' Without this rebinding, the typed column accessors on the clone would return
            ' Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class makes the base Clone and other copies produce this table
            ' type instead of a plain DataTable.
            Return New sp_GetMstDistinctByFundStockMasterIDDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name, so a column that is absent leaves its field as Nothing
            ' instead of throwing here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnqInvType = MyBase.Columns("qInvType")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets the column ordinals that the ItemArray in
            ' the Add overload relies on.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            ' Length limits apply only to the string columns; the Date and Double columns have
            ' none.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqMasterID.MaxLength = 26
            Me.columnParcelID.MaxLength = 50
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetMstDistinctByFundStockMasterIDRow() As sp_GetMstDistinctByFundStockMasterIDRow
            ' The new row is detached until it is passed to
            ' Addsp_GetMstDistinctByFundStockMasterIDRow; its columns start at their defaults.
            Return CType(Me.NewRow,sp_GetMstDistinctByFundStockMasterIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this whenever it creates a row, which is what makes the typed
            ' casts in this class succeed.
            Return New sp_GetMstDistinctByFundStockMasterIDRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row class to the base table so arrays of rows it builds are typed for
            ' this table.
            Return GetType(sp_GetMstDistinctByFundStockMasterIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run first, then typed subscribers receive the same row and action
            ' without having to cast.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowChanged(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by a handler of either the base or the typed Changing event
            ' propagates out of the edit that triggered it.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowChanging(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowDeleted(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_GetMstDistinctByFundStockMasterIDRowDeleting(Me, New sp_GetMstDistinctByFundStockMasterIDRowChangeEvent(CType(e.Row,sp_GetMstDistinctByFundStockMasterIDRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetMstDistinctByFundStockMasterIDRow(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow)
            ' Rows.Remove detaches the row at once instead of leaving it in the Deleted state, so
            ' the removal does not remain as a pending change on the table.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type is a sequence of two wildcards, the inline schema followed by the diffgram,
            ' plus two fixed attributes that let a reader map the XML back to this table type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This DataSet instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard admits any number of elements from the XML Schema namespace and
            ' may be absent.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue here means the element count has no upper bound.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard admits elements from the diffgram namespace and must occur at
            ' least once.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetMstDistinctByFundStockMasterIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only within the DataSet's own target namespace; if the set
            ' holds none there, the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once to s1, and each candidate is rewritten
                    ' into s2, which SetLength(0) empties before each write.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are not compared byte by byte, and the
                        ' search moves on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test until a pair of bytes differs
                            ' or s1 is exhausted; equal lengths keep s2 from running out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding the DataSet schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no candidate ended the search, so the set gains the DataSet
            ' schema that the returned type belongs to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodValMethod_MainDataTable
        Inherits TypedTableBase(Of sp_EodValMethod_MainRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, and BeginInit and EndInit bracket the column setup
            ' so initialization work is deferred until all columns exist.
            Me.TableName = "sp_EodValMethod_Main"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from another table; its columns and rows are not
            ' copied here.
            MyBase.New
            Me.TableName = table.TableName
            ' Reading table.DataSet requires the source table to belong to a DataSet.
            ' CaseSensitive, Locale and Namespace are copied only where they differ from that
            ' DataSet's values, so otherwise this table inherits them from the DataSet it later
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so "en-US" against "fr-FR" copies the table's
            ' locale, while matching names copy nothing.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' As in the table above, this count includes rows marked Deleted that have not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodValMethod_MainRow
            Get
                ' An index outside 0 to Count - 1 throws from the row collection.
                Return CType(Me.Rows(index),sp_EodValMethod_MainRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodValMethod_MainRowChanging As sp_EodValMethod_MainRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
