' Defines typed DataTables, one for fund totals of cost and face value and one for market value by
' asset class, inside the DsProGenBo typed DataSet. Each table keeps private DataColumn fields,
' which InitClass fills by creating the columns and InitVars fills by looking them up by name
' after deserialization or cloning. Typed accessors and row factories wrap the base DataTable API,
' and row change overrides re-raise the base notifications as typed events. GetTypedTableSchema
' describes a table's XML form and registers the DataSet's schema in a shared XmlSchemaSet,
' skipping the add when a matching schema is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
        Inherits TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' must run afterwards to point the column fields at the restored columns; a name that
            ' is absent leaves its field Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTrnTotFVCostByFundByDateRow
            Get
                ' The cast always succeeds because NewRowFromBuilder builds every row as the typed
                ' row class; an index outside 0 to Count - 1 makes the row collection throw.
                Return CType(Me.Rows(index),pGetTrnTotFVCostByFundByDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, carrying the typed row and the
        ''' DataRowAction, for example Add when a row is inserted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTrnTotFVCostByFundByDateRowChanging As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTrnTotFVCostByFundByDateRowChanged As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTrnTotFVCostByFundByDateRowDeleting As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTrnTotFVCostByFundByDateRowDeleted As pGetTrnTotFVCostByFundByDateRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
            ' The row must come from this table's NewpGetTrnTotFVCostByFundByDateRow and must not
            ' already belong to a table, or Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTrnTotFVCostByFundByDateRow(ByVal qFundCode As String, ByVal TotCostFC As Decimal, ByVal TotFaceValue As Decimal) As pGetTrnTotFVCostByFundByDateRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid.
            Dim rowpGetTrnTotFVCostByFundByDateRow As pGetTrnTotFVCostByFundByDateRow = CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
            ' Values are positional and must follow the column order set in InitClass: qFundCode,
            ' TotCostFC, TotFaceValue; for example ("F1", 1000.5D, 2000D) sets the code F1, cost
            ' 1000.5 and face value 2000.
            Dim columnValuesArray() As Object = New Object() {qFundCode, TotCostFC, TotFaceValue}
            rowpGetTrnTotFVCostByFundByDateRow.ItemArray = columnValuesArray
            ' Adding runs the column rules, so a missing qFundCode or one longer than 15
            ' characters fails here.
            Me.Rows.Add(rowpGetTrnTotFVCostByFundByDateRow)
            Return rowpGetTrnTotFVCostByFundByDateRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema but not
            ' the rows, so the copy's column fields must be bound again.
            Dim cln As pGetTrnTotFVCostByFundByDateDataTable = CType(MyBase.Clone,pGetTrnTotFVCostByFundByDateDataTable)
            ' Without this the clone's column properties would not point at the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returns a typed instance so that Clone and other base operations that create tables
            ' keep the typed class.
            Return New pGetTrnTotFVCostByFundByDateDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so renaming a column in InitClass without changing these
            ' strings leaves the field Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes the positional order that the add overload relies on.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotCostFC = New DataColumn("TotCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCostFC)
            Me.columnTotFaceValue = New DataColumn("TotFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFaceValue)
            ' qFundCode rejects DBNull and any string over 15 characters; a 16 character code
            ' raises an error when it is assigned.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' Both totals are read-only columns, so DataColumn.ReadOnly makes later edits to them
            ' through a row fail; their values come in when rows are built or loaded.
            Me.columnTotCostFC.ReadOnly = true
            Me.columnTotFaceValue.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTrnTotFVCostByFundByDateRow() As pGetTrnTotFVCostByFundByDateRow
            Return CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every new row, which is what makes every row in the
            ' table the typed class.
            Return New pGetTrnTotFVCostByFundByDateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds.
            Return GetType(pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event wraps the same row and action so
            ' subscribers get the typed row without casting.
            MyBase.OnRowChanged(e)
            RaiseEvent pGetTrnTotFVCostByFundByDateRowChanged(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base notification first, then the typed Changing event.
            MyBase.OnRowChanging(e)
            RaiseEvent pGetTrnTotFVCostByFundByDateRowChanging(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' When this event fires the row is already in the Deleted state, so reading its
            ' current values would throw.
            RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleted(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before the row is marked Deleted, so its values can still be read by handlers.
            RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleting(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
            ' Rows.Remove deletes the row from the collection at once rather than marking it
            ' Deleted, so it will not be treated as a pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is a sequence of two wildcards plus two fixed
            ' attributes that name the DataSet namespace and this table's type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: any number of elements from the XML Schema namespace, from zero
            ' upward, with Decimal.MaxValue standing for no upper limit.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: exactly one diffgram element, since MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' Lax processing validates wildcard content only when a schema for it is available.
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetTrnTotFVCostByFundByDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Registering the same namespace twice in the set is avoided by first checking each
            ' schema already held under that target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's schema is written once to s1 so each candidate can be compared
                    ' against it as bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied and reused for each candidate schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose written length differs from s1 are skipped without a
                        ' byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the first
                            ' unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path, including the early return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was not present or no candidate passed the comparison, so
            ' the DataSet schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetMVFCByAssetClassDataTable
        Inherits TypedTableBase(Of pGetMVFCByAssetClassRow)
        
        ''' <summary>
        ''' Column fields for the asset class table; the typed column properties return them, and
        ''' they are Nothing until the columns are built or bound by name.
        ''' </summary>
        Private columnTotMV As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The parameterless constructor names the table, then builds its columns between
            ' BeginInit and EndInit so the schema is set up as one initialization step.
            Me.TableName = "pGetMVFCByAssetClass"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table without copying columns or rows.
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, because its DataSet is read here; each
            ' setting is copied only when it differs from the DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' As in the other table, InitVars must follow the base restore so the column fields
            ' point at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotMVColumn() As DataColumn
            Get
                Return Me.columnTotMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows in the Deleted state until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetMVFCByAssetClassRow
            Get
                ' The cast relies on every row being created as the typed row class; an index out
                ' of range throws.
                Return CType(Me.Rows(index),pGetMVFCByAssetClassRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging notification, carrying the typed row and its
        ''' action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetMVFCByAssetClassRowChanging As pGetMVFCByAssetClassRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanged notification, raised after the change is
        ''' applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetMVFCByAssetClassRowChanged As pGetMVFCByAssetClassRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
