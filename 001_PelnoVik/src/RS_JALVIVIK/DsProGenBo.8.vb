' Defines two strongly typed DataTable classes nested in a typed DataSet, each with fixed columns
' reached through cached DataColumn fields and typed row accessors. In the first table, InitClass
' builds the columns when a table is new, and InitVars binds the cached fields by name when the
' columns already exist, after Clone or deserialization. New rows come from NewRow, which goes
' through NewRowFromBuilder, so every row can be cast to the typed row class. The row change and
' delete overrides forward the base notifications to typed events, but only when handlers are
' attached. GetTypedTableSchema gives XML serialization a wildcard schema type and adds the
' dataset schema to the set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
        
        ''' <summary>
        ''' Deserialization constructor. The base rebuilds columns and rows from the serialized
        ''' state, but the private column fields of this class are left unset, so InitVars must bind
        ''' them by name; without it every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the DataColumn cached by InitClass or InitVars, which lets callers use the
        ''' column without a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row of this table as
        ''' the typed class. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTrnTotFVCostByFundByDateRow
            Get
                Return CType(Me.Rows(index),pGetTrnTotFVCostByFundByDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from this table's NewpGetTrnTotFVCostByFundByDateRow. Rows.Add
        ''' rejects a row that already belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTrnTotFVCostByFundByDateRow(ByVal qFundCode As String, ByVal TotCostFC As Decimal, ByVal TotFaceValue As Decimal) As pGetTrnTotFVCostByFundByDateRow
            Dim rowpGetTrnTotFVCostByFundByDateRow As pGetTrnTotFVCostByFundByDateRow = CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
            ' The array order must match the column order that InitClass creates: fund code, then
            ' TotCostFC, then TotFaceValue. For example, ("F01", 120.50D, 100D) puts 120.50 in
            ' TotCostFC and 100 in TotFaceValue.
            Dim columnValuesArray() As Object = New Object() {qFundCode, TotCostFC, TotFaceValue}
            ' The values are set while the row is still detached. The column rules from InitClass
            ' (a required fund code of at most 15 characters) are applied to these values as the
            ' row is filled and added.
            rowpGetTrnTotFVCostByFundByDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetTrnTotFVCostByFundByDateRow)
            Return rowpGetTrnTotFVCostByFundByDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance, so the cast to this type
            ' is valid. The copy has the columns, but its cached fields are still empty until
            ' InitVars runs.
            Dim cln As pGetTrnTotFVCostByFundByDateDataTable = CType(MyBase.Clone,pGetTrnTotFVCostByFundByDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetTrnTotFVCostByFundByDateDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the cached fields to columns that already exist, looked up by name. If no column
        ''' has the name, the string indexer returns Nothing and the matching property then returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
        End Sub
        
        ''' <summary>
        ''' Creates the columns for a new table. The order of Columns.Add here sets the ItemArray
        ''' order used by the value-based Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotCostFC = New Global.System.Data.DataColumn("TotCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCostFC)
            Me.columnTotFaceValue = New Global.System.Data.DataColumn("TotFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFaceValue)
            ' The fund code is required and limited to 15 characters. Both totals are read-only,
            ' so assigning them once the row is in a table throws ReadOnlyException.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnTotCostFC.ReadOnly = true
            Me.columnTotFaceValue.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. The caller fills it and then passes it
        ''' to AddpGetTrnTotFVCostByFundByDateRow; until then it is not in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTrnTotFVCostByFundByDateRow() As pGetTrnTotFVCostByFundByDateRow
            Return CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this factory, which is why every row of this table is the typed row
            ' class.
            Return New pGetTrnTotFVCostByFundByDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first so the untyped RowChanged event fires before the typed one. The
            ' check on the event's backing field means no typed event args are built when nobody
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowChanged(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, raised before the change is committed, so a handler
            ' can still throw to cancel it.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowChanging(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion. The row passed on is in the Deleted state, so reading its
            ' current values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleted(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleting(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
            ' Rows.Remove takes the row out of the collection and accepts the change. Unlike
            ' Delete, it leaves no Deleted row behind for a later database update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for the table: wildcard content plus fixed attributes
            ' that tell a reader which dataset namespace and table type to rebuild.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more elements in the XML Schema namespace, which
            ' is room for an inline schema, and validates them laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, where
            ' the DataSet writes rows with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetTrnTotFVCostByFundByDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema must end up in xs exactly once. Adding a second schema with the
            ' same target namespace and different content would clash when the set is compiled.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the namespace is already registered, each schema under it is written out and
            ' compared byte for byte with the dataset schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so truncating it first stops bytes from
                        ' an earlier, longer schema from being left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal length can match. For example, 4,812 bytes against
                        ' 4,813 bytes is skipped without reading.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes match. The loop ends
                            ' at the end of s1 or just after the first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and the type is returned without adding it again. A
                            ' mismatch at byte 40 leaves Position at 41, not Length.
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
            ' Reached when the namespace was absent or no stored schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetMVFCByAssetClassDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
        
        ''' <summary>
        ''' Parameterless constructor for a new table. BeginInit and EndInit wrap InitClass so that
        ''' the column setup is handled as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetMVFCByAssetClass"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows. table.DataSet
        ''' must not be Nothing, because each comparison reads the owning DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. When they match, the new table keeps inheriting them rather than holding
            ' its own copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two equal CultureInfo instances count as
            ' the same.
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
            ' As with the first table, the deserialized columns exist, but the cached fields are
            ' bound only by InitVars.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotMVColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column field. It is Nothing until InitClass or InitVars has
                ' set it.
                Return Me.columnTotMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Cast-safe indexer over Rows. Out-of-range indexes throw from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetMVFCByAssetClassRow
            Get
                Return CType(Me.Rows(index),pGetMVFCByAssetClassRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging. It is built with the typed row so handlers need no
        ''' cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetMVFCByAssetClassRowChanging As pGetMVFCByAssetClassRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, with the same handler type as the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetMVFCByAssetClassRowChanged As pGetMVFCByAssetClassRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
