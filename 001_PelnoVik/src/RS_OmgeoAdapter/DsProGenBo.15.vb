' Defines parts of a typed DataSet: the sp_AccMovementDtl table with its ten columns and row
' events, and the constructors, count and indexer of the
' pLorvoVexDailyTrialBalanceMstSelectByCashFlag table. The column properties return fields that
' InitClass fills when it builds the columns and that InitVars fills again by looking columns up
' by name after a clone or deserialization, so every copy of a table must run InitVars before
' those properties are read. Row adds, edits and deletes pass through the base DataTable first,
' and the overrides then raise typed events carrying the typed row. GetTypedTableSchema gives XML
' serialization a schema type for the table and adds the dataset's schema to the caller's schema
' set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
            
            ''' <summary>
            ''' Each column property returns a field that InitClass or InitVars set; on an instance
            ''' where neither has run, the field is still Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCode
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
            
            ''' <summary>
            ''' The Add overload takes SumDBCR as its own argument, so the table stores whatever
            ''' value the caller passes and does not derive it from AmountDR and AmountCR.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDBCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSumDBCR
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass makes this column ReadOnly, unlike the others, and sets its MaxLength to
            ''' Integer.MaxValue, so no length limit applies to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Always equal to Rows.Count; Browsable(false) keeps it out of designer property
            ''' grids.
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
            ''' The index goes straight to the Rows collection, so an out-of-range index throws
            ''' there; the cast holds because NewRowFromBuilder makes every row of this table an
            ''' sp_AccMovementDtlRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccMovementDtlRow
                Get
                    Return CType(Me.Rows(index),sp_AccMovementDtlRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' The row must come from this table's NewRow or Newsp_AccMovementDtlRow; Rows.Add
                ' rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccMovementDtlRow(ByVal GLCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal TrnDate As Date, ByVal TranID As String, ByVal FundCode As String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal SumDBCR As Double, ByVal Description As String) As sp_AccMovementDtlRow
                Dim rowsp_AccMovementDtlRow As sp_AccMovementDtlRow = CType(Me.NewRow,sp_AccMovementDtlRow)
                ' The array order must match the order in which InitClass adds the columns: GLCode
                ' is column 0 and Description is column 9. Swapping two entries would put values
                ' in the wrong columns, or fail on conversion, for example a Date going into a
                ' Double column.
                Dim columnValuesArray() As Object = New Object() {GLCode, KeyInBy, KeyInDate, TrnDate, TranID, FundCode, AmountDR, AmountCR, SumDBCR, Description}
                rowsp_AccMovementDtlRow.ItemArray = columnValuesArray
                ' Adding the row runs OnRowChanging and OnRowChanged with the Add action, so typed
                ' handlers see the new row before it is returned.
                Me.Rows.Add(rowsp_AccMovementDtlRow)
                Return rowsp_AccMovementDtlRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone uses CreateInstance to get an empty instance of this type and
                ' copies the schema into it. InitVars then points the column fields at the copied
                ' columns; without it, the clone's column properties would return Nothing.
                Dim cln As sp_AccMovementDtlDataTable = CType(MyBase.Clone,sp_AccMovementDtlDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this, which keeps copies of the table typed rather than
                ' plain DataTables.
                Return New sp_AccMovementDtlDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name; if a name is absent, for instance after loading a
                ' schema without that column, the DataColumnCollection indexer returns Nothing and
                ' the matching property returns Nothing instead of failing here.
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnAmountDR = MyBase.Columns("AmountDR")
                Me.columnAmountCR = MyBase.Columns("AmountCR")
                Me.columnSumDBCR = MyBase.Columns("SumDBCR")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their ItemArray positions;
                ' MappingType.Element writes each value as a child element when the table is
                ' serialized to XML.
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnTranID = New Global.System.Data.DataColumn("TranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranID)
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnAmountDR = New Global.System.Data.DataColumn("AmountDR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountDR)
                Me.columnAmountCR = New Global.System.Data.DataColumn("AmountCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountCR)
                Me.columnSumDBCR = New Global.System.Data.DataColumn("SumDBCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDBCR)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' These limits apply only to string columns; assigning a longer string raises an
                ' error from the column. TranID and Description use Integer.MaxValue, so they have
                ' no practical limit.
                Me.columnGLCode.MaxLength = 30
                Me.columnKeyInBy.MaxLength = 19
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccMovementDtlRow() As sp_AccMovementDtlRow
                ' Returns a detached row with this table's columns; it is not in Rows until it is
                ' passed to Addsp_AccMovementDtlRow.
                Return CType(Me.NewRow,sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this through the base class, which is why the casts to
                ' sp_AccMovementDtlRow elsewhere succeed.
                Return New sp_AccMovementDtlRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Lets the base class create arrays and rows of the typed row class rather than
                ' plain DataRow.
                Return GetType(sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so that untyped RowChanged subscribers see the
                ' change too; checking the backing field means the typed event arguments are only
                ' built when a typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccMovementDtlRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanged(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but raised before the change is applied to the
                ' row.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccMovementDtlRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowChanging(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after a row is deleted; e.Action carries the action so handlers can tell
                ' the cases apart.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccMovementDtlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleted(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion takes effect, following the same base-then-typed order
                ' as the other row events.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccMovementDtlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccMovementDtlRowDeleting(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Rows.Remove takes the row out of the collection at once, like Delete followed by
                ' AcceptChanges, so no pending deletion is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence with any number of elements from the XML Schema
                ' namespace, followed by one required element from the diffgram namespace, plus
                ' two fixed attributes naming the dataset namespace and this table's type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required, while the schema elements
                ' before it may be absent.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccMovementDtlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method makes sure the set holds this dataset's schema, and
                ' avoids adding a second copy when an identical schema already exists under the
                ' same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' The dataset schema is written once into s1; each candidate schema for the
                    ' namespace is written into s2 and compared with it byte by byte.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate, so s2 holds only the
                            ' current schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs. For two identical 4-byte
                                ' streams, s1.Position reaches 4, equals s1.Length, and the method
                                ' returns without adding anything to the set.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when the namespace was not in the set or no candidate matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            ''' <summary>
            ''' TableName is set before InitClass, and BeginInit and EndInit bracket the column
            ''' setup so that it is completed as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows.
            ''' The table must belong to a DataSet, because each check reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's, so values that match the DataSet stay inherited instead of
                ' being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object reference.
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
                ' The base constructor restores the columns and data from the serialized info, and
                ' InitVars then binds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Reports the live row count, deleted rows that are not yet accepted included,
                    ' since it reads Rows.Count directly.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    ' Casts the row at the given position to the typed row class; an out-of-range
                    ' index throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events whose handler type passes the typed row, so subscribers do not have
            ''' to cast DataRowChangeEventArgs.Row themselves.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
