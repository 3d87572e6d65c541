' Holds query results about fund totals as typed tables inside the DsProGenBo DataSet.
' pGetTotFVByFundDataTable keeps one fund code, a face value total and a cost total per row.
' pGetTotFVByFundByDateDataTable exposes the same columns plus HistoryDate. Construction builds
' the columns with InitClass. After cloning or deserialization, InitVars rebinds the cached column
' fields by name. Rows are created through NewRow and NewRowFromBuilder so every row is typed, and
' the base table's row notifications are raised again as typed events. GetTypedTableSchema
' supplies the XML schema and adds the DataSet schema to the caller's schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pGetTotFVByFundDataTable
        Inherits TypedTableBase(Of pGetTotFVByFundRow)
        
        ''' <summary>
        ''' Adds a row already made by NewpGetTotFVByFundRow and filled by the caller; Rows.Add
        ''' throws if the row already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call, for example ("F01", 1000D, 950D) gives qFundCode
        ''' "F01", TotFaceValue 1000 and TotCostFC 950.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTotFVByFundRow(ByVal qFundCode As String, ByVal TotFaceValue As Decimal, ByVal TotCostFC As Decimal) As pGetTotFVByFundRow
            Dim rowpGetTotFVByFundRow As pGetTotFVByFundRow = CType(Me.NewRow,pGetTotFVByFundRow)
            ' The array order must match the column order created in InitClass (qFundCode,
            ' TotFaceValue, TotCostFC); reordering either place would put values in the wrong
            ' columns or fail the Decimal conversion.
            Dim columnValuesArray() As Object = New Object() {qFundCode, TotFaceValue, TotCostFC}
            ' Values are set while the row is still detached, before Rows.Add, which is when the
            ' two read-only total columns still accept values; a fund code over 15 characters is
            ' rejected here.
            rowpGetTotFVByFundRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetTotFVByFundRow)
            Return rowpGetTotFVByFundRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into the instance returned by CreateInstance, but
            ' the typed column fields on the copy are not yet set.
            Dim cln As pGetTotFVByFundDataTable = CType(MyBase.Clone,pGetTotFVByFundDataTable)
            ' Without this the column fields of the clone would not point at the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base table calls this whenever it needs a new empty table of the same kind, so
            ' copies stay pGetTotFVByFundDataTable rather than plain DataTable.
            Return New pGetTotFVByFundDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
            Me.columnTotCostFC = MyBase.Columns("TotCostFC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotFaceValue = New DataColumn("TotFaceValue", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFaceValue)
            Me.columnTotCostFC = New DataColumn("TotCostFC", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCostFC)
            ' Fund code is required and limited to 15 characters, so a 16-character code fails
            ' when assigned.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' Once a row is in the table its totals cannot be changed through the row; they are
            ' only filled while the row is detached or when data is loaded.
            Me.columnTotFaceValue.ReadOnly = true
            Me.columnTotCostFC.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTotFVByFundRow() As pGetTotFVByFundRow
            Return CType(Me.NewRow,pGetTotFVByFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pGetTotFVByFundRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetTotFVByFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetTotFVByFundRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundRowChanged(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetTotFVByFundRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundRowChanging(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetTotFVByFundRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundRowDeleted(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetTotFVByFundRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundRowDeleting(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MaxOccurs set to Decimal.MaxValue means unbounded, matching the zero-or-more schema
            ' elements before the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, while the schema elements before it are
            ' optional.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetTotFVByFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can be duplicates;
            ' otherwise the code goes straight to adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Schemas are compared by their serialized bytes, since XmlSchema objects give
                    ' no content equality; s1 holds the DataSet schema once and each candidate is
                    ' written to s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate so earlier bytes do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths mean the bytes differ, so the byte loop runs only for
                        ' equal lengths, for example 2048 and 2048.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty, since the condition does the work by reading
                            ' one byte from each stream until the bytes differ or s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and the type is returned without adding a
                            ' copy.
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
            ' Reached when no schema in the namespace matched byte for byte, so a schema that
            ' differs is added alongside any others with the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetTotFVByFundByDateDataTable
        Inherits TypedTableBase(Of pGetTotFVByFundByDateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is the name the DataSet and XML use for this table, and it is set before
            ' the columns are built.
            Me.TableName = "pGetTotFVByFundByDate"
            ' BeginInit and EndInit bracket InitClass so column setup runs in initialization mode
            ' and is completed together at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source overrides
            ' its DataSet, so otherwise the new table keeps inheriting the DataSet's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than as objects.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the serialized columns and rows, and InitVars then
            ' rebinds the typed column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' The column properties return the cached fields, so callers avoid looking up
                ' Columns by name on each access.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count; Browsable(false) only hides it from designer property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundByDateRow
            Get
                ' Index is zero-based; an index outside 0 to Count-1 makes Rows throw
                ' IndexOutOfRangeException before the cast.
                Return CType(Me.Rows(index),pGetTotFVByFundByDateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundByDateRowChanging As pGetTotFVByFundByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundByDateRowChanged As pGetTotFVByFundByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundByDateRowDeleting As pGetTotFVByFundByDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundByDateRowDeleted As pGetTotFVByFundByDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetTotFVByFundByDateRow(ByVal row As pGetTotFVByFundByDateRow)
            ' Adds a row made from this table's typed NewRow; Rows.Add throws if the row already
            ' belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
