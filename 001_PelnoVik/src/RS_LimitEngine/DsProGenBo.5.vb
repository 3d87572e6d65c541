' Defines two typed tables nested in the DsProGenBo dataset: one whose rows hold a fund code with
' TotCostFC and TotFaceValue amounts, and one whose rows hold TotMV with an asset class. A freshly
' built table creates its columns in InitClass. After deserialization or cloning, InitVars looks
' the columns up again by name, so the typed column properties point at the columns the table
' really holds. Row changes pass through the base DataTable overrides, which forward each one as a
' typed event only when a handler is attached. GetTypedTableSchema lets XML serialization describe
' a table, adding the dataset schema to the caller's schema set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
        Inherits System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
        
        ''' <summary>
        ''' Deserialization constructor. The base restores columns and rows from the serialized
        ''' data, and InitVars then reattaches the column fields by name. Without that step the
        ''' column properties would return Nothing on a deserialized table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                ' Returns the field set by InitClass or InitVars; it is the same DataColumn object
                ' that sits in Columns.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As System.Data.DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTrnTotFVCostByFundByDateRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection. The cast holds
                ' because NewRowFromBuilder creates every row as the typed class.
                Return CType(Me.Rows(index),pGetTrnTotFVCostByFundByDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides below, after the matching
        ''' base notification has run.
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
            ' The row must come from this table, for example from
            ' NewpGetTrnTotFVCostByFundByDateRow, because DataRowCollection.Add rejects a row that
            ' already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTrnTotFVCostByFundByDateRow(ByVal qFundCode As String, ByVal TotCostFC As Decimal, ByVal TotFaceValue As Decimal) As pGetTrnTotFVCostByFundByDateRow
            ' Builds the row through NewRow so it carries this table's schema, then adds it in a
            ' single step.
            Dim rowpGetTrnTotFVCostByFundByDateRow As pGetTrnTotFVCostByFundByDateRow = CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
            ' Array order must match the column order created in InitClass: qFundCode, TotCostFC,
            ' TotFaceValue. For example ("F1", 100D, 250D) gives a row with qFundCode "F1",
            ' TotCostFC 100 and TotFaceValue 250.
            Dim columnValuesArray() As Object = New Object() {qFundCode, TotCostFC, TotFaceValue}
            rowpGetTrnTotFVCostByFundByDateRow.ItemArray = columnValuesArray
            ' This is where the column rules apply: a Nothing fund code breaks AllowDBNull, and a
            ' code longer than 15 characters exceeds MaxLength.
            Me.Rows.Add(rowpGetTrnTotFVCostByFundByDateRow)
            Return rowpGetTrnTotFVCostByFundByDateRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then binds the clone's column fields to the clone's own columns by name.
            Dim cln As pGetTrnTotFVCostByFundByDateDataTable = CType(MyBase.Clone,pGetTrnTotFVCostByFundByDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Called by the base Clone and Copy so that they produce this typed table rather than
            ' a plain DataTable.
            Return New pGetTrnTotFVCostByFundByDateDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those given in InitClass exactly, because the string indexer
            ' returns Nothing for an unknown column name.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column has no expression and maps to an XML element, so it is written as a
            ' child element rather than an attribute.
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotCostFC = New System.Data.DataColumn("TotCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCostFC)
            Me.columnTotFaceValue = New System.Data.DataColumn("TotFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFaceValue)
            ' A fund code is required and limited to 15 characters; both rules are checked when
            ' values are set or rows are added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' Both totals are read-only, so changing either value on a row that is already in the
            ' table throws.
            Me.columnTotCostFC.ReadOnly = true
            Me.columnTotFaceValue.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTrnTotFVCostByFundByDateRow() As pGetTrnTotFVCostByFundByDateRow
            ' The new row is detached: it has the table's schema but does not appear in Rows until
            ' it is added.
            Return CType(Me.NewRow,pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow calls this, which is why every row in this table is the typed row
            ' class and why the casts elsewhere succeed.
            Return New pGetTrnTotFVCostByFundByDateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(pGetTrnTotFVCostByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base runs first so that DataTable-level handlers see the change before the typed
            ' event. The check on the backing field means no event arguments are built when nobody
            ' is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowChanged(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged. A handler on the typed Changing event can still throw
            ' to stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowChanging(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after deletion; the event carries the row in its deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleted(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, following the same base-first order as the other overrides.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetTrnTotFVCostByFundByDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetTrnTotFVCostByFundByDateRowDeleting(Me, New pGetTrnTotFVCostByFundByDateRowChangeEvent(CType(e.Row,pGetTrnTotFVCostByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTrnTotFVCostByFundByDateRow(ByVal row As pGetTrnTotFVCostByFundByDateRow)
            ' Rows.Remove takes the row out at once without leaving a Deleted row behind, unlike
            ' calling Delete on the row, so no pending delete is kept for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The type built here is a sequence of any number of XML Schema elements followed by
            ' one diffgram element. It has two fixed attributes that name the dataset namespace
            ' and this table's type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetTrnTotFVCostByFundByDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A set that already has this target namespace may already hold this exact schema, so
            ' each candidate is compared before adding, to avoid a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once; each candidate is then written to s2 for
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths cannot match, so the byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop moves both streams forward while bytes are equal. It stops
                            ' at the end of s1 or at the first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 is fully consumed only when every byte matched. For example, two
                            ' identical 3000-byte schemas leave Position at 3000, and the type is
                            ' returned without adding a copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetMVFCByAssetClassDataTable
        Inherits System.Data.TypedTableBase(Of pGetMVFCByAssetClassRow)
        
        ''' <summary>
        ''' TotMV column, set by InitClass or by InitVars.
        ''' </summary>
        Private columnTotMV As System.Data.DataColumn
        
        ''' <summary>
        ''' qAssetClass column, set the same way as columnTotMV.
        ''' </summary>
        Private columnqAssetClass As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns are created on a table that
            ' already has its final name.
            Me.TableName = "pGetMVFCByAssetClass"
            ' BeginInit and EndInit wrap column creation so that the table finishes initializing
            ' once, after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies table-level settings from another table. That table must belong to a dataset,
            ' because table.DataSet is dereferenced without a check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the dataset's value; otherwise
            ' this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' As with the two settings above, the namespace is copied only when it differs from
            ' the dataset's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without a check.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Deserialization constructor, as in the first table: the base restores the data, then
            ' InitVars reattaches the two column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotMVColumn() As System.Data.DataColumn
            Get
                ' Returns the field kept up to date by InitClass or InitVars.
                Return Me.columnTotMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
            Get
                ' Returns the field kept up to date by InitClass or InitVars.
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so deleted rows that have not been accepted are included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetMVFCByAssetClassRow
            Get
                ' The cast relies on this table creating only typed rows; an index out of range
                ' throws from Rows.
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
        ''' Typed counterpart of the base RowChanged notification.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetMVFCByAssetClassRowChanged As pGetMVFCByAssetClassRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
