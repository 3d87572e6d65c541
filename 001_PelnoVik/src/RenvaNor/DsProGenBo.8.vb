' Declares part of the typed DataSet DsProGenBo, including the nested table
' sp_AccMovementDtlDataTable and the start of
' pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable, so callers get typed columns, typed rows
' and typed row events instead of untyped DataTable members. Each table keeps one private field
' per column. InitClass creates those columns, and InitVars binds the fields again by column name
' whenever the columns come from somewhere else, such as Clone or deserialization. The column
' properties, the Add overloads and InitVars only work once one of those two has run. Row events
' from the base DataTable are passed on as typed events after the base handlers run.
' GetTypedTableSchema tells XML serialization how a table is shaped and adds the DataSet schema to
' a schema set unless a byte-identical copy is already there.
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccMovementDtlDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccMovementDtlRow)
            
            ''' <summary>
            ''' Returns the field that InitClass or InitVars set, so it is Nothing on an instance
            ''' where neither has run.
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
            ''' Like the other column properties, this hands back the live DataColumn, so changes
            ''' made through it change the table's schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDBCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSumDBCR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids. The value is simply the number of
            ''' rows in the collection, including rows whose state is Deleted but not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccMovementDtlRow
                Get
                    ' The cast always works for rows this table made, because NewRowFromBuilder
                    ' creates sp_AccMovementDtlRow instances. An index outside 0 to Count-1 makes
                    ' the row collection throw IndexOutOfRangeException.
                    Return CType(Me.Rows(index),sp_AccMovementDtlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow* overrides further down, each carrying
            ''' the typed row and the DataRowAction from the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowChanging As sp_AccMovementDtlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowChanged As sp_AccMovementDtlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowDeleting As sp_AccMovementDtlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccMovementDtlRowDeleted As sp_AccMovementDtlRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' The row must be detached and made by this table, for example through
                ' Newsp_AccMovementDtlRow. Adding the same row twice, or a row from another table,
                ' makes the row collection throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccMovementDtlRow(ByVal GLCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal TrnDate As Date, ByVal TranID As String, ByVal FundCode As String, ByVal AmountDR As Double, ByVal AmountCR As Double, ByVal SumDBCR As Double, ByVal Description As String) As sp_AccMovementDtlRow
                ' NewRow goes through NewRowFromBuilder, which is why the result can be cast to
                ' the typed row.
                Dim rowsp_AccMovementDtlRow As sp_AccMovementDtlRow = CType(Me.NewRow,sp_AccMovementDtlRow)
                ' The values must stay in the same order as the columns added in InitClass,
                ' because ItemArray assigns by position. For example, AmountDR ends up in the
                ' seventh column only because it is the seventh value here.
                Dim columnValuesArray() As Object = New Object() {GLCode, KeyInBy, KeyInDate, TrnDate, TranID, FundCode, AmountDR, AmountCR, SumDBCR, Description}
                ' Each value is checked against its column when it is assigned. A GLCode of 31
                ' characters goes over the MaxLength of 30 set in InitClass and is rejected, and
                ' nothing is added to the table.
                rowsp_AccMovementDtlRow.ItemArray = columnValuesArray
                ' Adding raises the Changing and Changed events with the Add action, so the typed
                ' handlers see the new row before it is returned.
                Me.Rows.Add(rowsp_AccMovementDtlRow)
                Return rowsp_AccMovementDtlRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema but no rows, so the typed column fields of the copy are still empty at
                ' this point.
                Dim cln As sp_AccMovementDtlDataTable = CType(MyBase.Clone,sp_AccMovementDtlDataTable)
                ' Without this call, properties such as FundCodeColumn on the clone would return
                ' Nothing even though the columns exist.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and copy logic call this, so a copy keeps the typed table class
                ' instead of becoming a plain DataTable.
                Return New sp_AccMovementDtlDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name. A name that is not in the collection makes the
                ' field Nothing instead of throwing, so a schema without a column like this shows
                ' up later as a Nothing column property.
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
                ' Columns are added in this order, and the Add overload that takes values depends
                ' on the same order.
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
                ' MaxLength limits the string columns. Assigning a longer string throws, so a
                ' KeyInBy of 20 characters fails because 20 is more than 19.
                Me.columnGLCode.MaxLength = 30
                Me.columnKeyInBy.MaxLength = 19
                ' Integer.MaxValue is used as the limit here and for Description, so in practice
                ' the length is not limited.
                Me.columnTranID.MaxLength = 2147483647
                Me.columnFundCode.MaxLength = 15
                ' Description can be given a value while a row is still detached, as the Add
                ' overload does through ItemArray. Once the row is in the table, changing it
                ' throws ReadOnlyException.
                Me.columnDescription.ReadOnly = true
                Me.columnDescription.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccMovementDtlRow() As sp_AccMovementDtlRow
                ' The row is created detached. It belongs to no table's Rows until it is passed to
                ' Addsp_AccMovementDtlRow.
                Return CType(Me.NewRow,sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This is the factory that every NewRow call goes through, so each row of this
                ' table is an sp_AccMovementDtlRow.
                Return New sp_AccMovementDtlRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to expect when it builds row arrays.
                Return GetType(sp_AccMovementDtlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to the untyped RowChanged event are
                ' notified before the typed event below.
                MyBase.OnRowChanged(e)
                ' The cast is valid because every row in this table comes from NewRowFromBuilder.
                RaiseEvent sp_AccMovementDtlRowChanged(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' As with the other overrides, the base event fires first and the typed Changing
                ' event comes after it.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_AccMovementDtlRowChanging(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed on here is already in the Deleted state, so most of its current
                ' values can no longer be read.
                RaiseEvent sp_AccMovementDtlRowDeleted(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the delete, while the row's values can still be read.
                RaiseEvent sp_AccMovementDtlRowDeleting(Me, New sp_AccMovementDtlRowChangeEvent(CType(e.Row,sp_AccMovementDtlRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccMovementDtlRow(ByVal row As sp_AccMovementDtlRow)
                ' Remove works like Delete followed by accepting the change. It raises the
                ' Deleting and Deleted events but leaves no Deleted-state row behind for a later
                ' update to pick up.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Registered through XmlSchemaProvider on the table classes, so XML serialization
            ''' calls this to get the table's type and to make sure the DataSet schema is in the
            ''' shared set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is only used as a source of its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where the inline schema is written.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, which holds the row data. Because MaxOccurs is not set, it keeps its
                ' default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can match the XML back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccMovementDtlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace can be duplicates. If there are
                ' none, the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate is then
                        ' written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so that each candidate is compared alone and not added on
                            ' after the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot be equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads pairs of bytes until s1 runs out or a pair differs. For
                                ' two 100-byte streams that differ at byte 10, the loop stops at
                                ' Position 10, short of 100, and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An equal schema is already in the set, so the type is
                                    ' returned without adding a second copy. The Finally block
                                    ' still closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, so neither memory
                        ' stream is left open.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no same-namespace schema exists or when none of them compared equal.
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
            ''' This is the constructor for normal use. It sets the table name and builds the
            ''' columns between BeginInit and EndInit, so the schema is finished only after EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
                ' BeginInit and EndInit group the column setup so the table treats it as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows. It
            ''' expects table to belong to a DataSet, because table.DataSet being Nothing would
            ''' cause a NullReferenceException in the checks below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet. Values the source inherited from its DataSet are left
                ' to be inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor rebuilds the columns from the
            ''' serialized data, but the typed column fields are still unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Binds the column fields again by name so that the typed accessors work on the
                ' deserialized table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other table's Count, this includes rows in the Deleted state that have not
            ''' been accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    ' The cast depends on this table creating its own typed rows. An index out of
                    ' range throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised with the row cast to this table's
            ''' row type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
