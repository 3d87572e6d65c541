' Defines two strongly typed DataTables nested in the DsProGenBo DataSet: one with eleven fixed
' columns keyed uniquely on TBDate plus GLCode, and one with no columns at all. Each table builds
' its columns in InitClass and uses InitVars to point its column fields back at columns that
' already exist; this is why the second table's Clone and serialization constructor call InitVars
' rather than InitClass. Rows are created through NewRowFromBuilder, so every row these tables
' produce can be cast to its typed row class. Base DataTable row change and delete notifications
' are raised again as typed events. The first table's GetTypedTableSchema supplies the XML schema
' and adds the DataSet schema to the caller's set only when no byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            
            ''' <summary>
            ''' Looks up each column by name in the existing Columns collection and stores it in its
            ''' typed field, so the fields refer to the table's real column objects after its
            ''' columns were copied in rather than built by InitClass. The names must match those in
            ''' InitClass exactly, because a name not found yields Nothing and leaves that field
            ''' empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnTotAmt = MyBase.Columns("TotAmt")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch, and the order of the Add calls fixes each column's
            ''' ItemArray position. TBDate is position 0, GLCode 1, and so on, ending with TotAmt at
            ''' 10.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnTotAmt = New Global.System.Data.DataColumn("TotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotAmt)
                ' The final True makes this unique constraint the table's primary key, so rows can
                ' be looked up by TBDate and GLCode together. A second row with the same date and
                ' the same GLCode, for example "1000", is rejected with a ConstraintException,
                ' while the same GLCode on a different date is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' Every column except TotAmt refuses DBNull, so a row missing any of these values
                ' throws NoNullAllowedException when it is added to the table.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' String lengths are checked on assignment: a GLCode of 31 characters is rejected,
                ' while one of exactly 30 is accepted. The same rule applies to the limits of 15,
                ' 3, 6 and 500 below.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                Me.columnBCC.AllowDBNull = false
                ' Integer.MaxValue, so BCC has no practical length limit while still refusing
                ' nulls.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                ' Once a row is in the table, TotAmt cannot be assigned and doing so raises
                ' ReadOnlyException. It keeps the default AllowDBNull of True, so it is the only
                ' column that may stay empty.
                Me.columnTotAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row shaped by this table's columns. It is not in Rows until it is
            ''' added, so the key and not-null constraints are only checked at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            ''' <summary>
            ''' Base NewRow calls this override, which is what makes the CType casts to the typed
            ''' row in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which class its rows are, so the row arrays it builds use the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event is raised only when a handler is
            ''' attached, with the row cast to the typed row and the original action passed through.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied. As in OnRowChanged, the base call comes first
            ''' and the typed event is skipped when no handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted, with the same base-first and handler-check order as
            ''' the other row events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, mirroring OnRowChanging for deletes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ''' so no pending delete remains for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization as a complex type holding an open sequence
            ''' of schema and diffgram content. It also makes sure the caller's schema set contains
            ''' the DataSet schema without adding a duplicate of it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: zero or more elements from the XML Schema namespace, validated
                ' laxly, which lets an inline schema travel with the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: at least one element from the diffgram namespace, which carries
                ' the row data and its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A throwaway DsProGenBo instance supplies the namespace fixed on the type, so the
                ' attribute always matches the DataSet's own namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema written below is compared with any schemas the set already
                ' holds under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when that namespace is present can a duplicate exist; otherwise the schema
                ' is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate schema, so bytes from the
                            ' previous candidate never influence the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first check; schemas of different lengths
                            ' cannot be identical and are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first byte that
                                ' differs or when s1 is exhausted; the loop body is empty because
                                ' the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in the set and the method returns without
                                ' adding another.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte, so
                ' this schema joins the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_SYSAccCheckingToolDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
            
            ''' <summary>
            ''' Sets the table name, then brackets InitClass with BeginInit and EndInit so the
            ''' schema is set up as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_SYSAccCheckingTool"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the settings that differ from the source table's DataSet, so values
            ''' equal to the DataSet's defaults stay inherited. The source table must belong to a
            ''' DataSet, since table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, so two cultures with the same
                ' name count as equal.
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
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' rebinds column fields instead of building new columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from property browsers. It simply reports the number of rows in Rows,
            ''' including rows marked Deleted.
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
            ''' Index is zero-based and passed straight to Rows, so an index outside 0 to Count
            ''' minus 1 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SYSAccCheckingToolRow
                Get
                    Return CType(Me.Rows(index),sp_SYSAccCheckingToolRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, and only when a
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowChanging As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowChanged As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowDeleting As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowDeleted As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. With an empty value array and no columns
            ''' the row carries no data, and it is already in Rows when it is returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
                Dim rowsp_SYSAccCheckingToolRow As sp_SYSAccCheckingToolRow = CType(Me.NewRow,sp_SYSAccCheckingToolRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowsp_SYSAccCheckingToolRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_SYSAccCheckingToolRow)
                Return rowsp_SYSAccCheckingToolRow
            End Function
            
            ''' <summary>
            ''' Base Clone builds the copy through CreateInstance and copies the schema, and
            ''' InitVars then binds the copy's column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_SYSAccCheckingToolDataTable = CType(MyBase.Clone,sp_SYSAccCheckingToolDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone to obtain an empty instance of this typed class rather than a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_SYSAccCheckingToolDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because this table defines no column fields to bind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so this table has no columns and no constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that must still be added through
            ''' Addsp_SYSAccCheckingToolRow to appear in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
                Return CType(Me.NewRow,sp_SYSAccCheckingToolRow)
            End Function
            
            ''' <summary>
            ''' Base NewRow relies on this override, which keeps the casts to
            ''' sp_SYSAccCheckingToolRow in Item and the event handlers valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_SYSAccCheckingToolRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table for the row arrays it builds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_SYSAccCheckingToolRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, then raises the typed event with the cast row and its action
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_SYSAccCheckingToolRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_SYSAccCheckingToolRowChanged(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied, using the same base-first order and handler
            ''' check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_SYSAccCheckingToolRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_SYSAccCheckingToolRowChanging(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a deletion, with the same pattern as the other row events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_SYSAccCheckingToolRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_SYSAccCheckingToolRowDeleted(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion takes effect, with the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_SYSAccCheckingToolRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_SYSAccCheckingToolRowDeleting(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so nothing is left for an
            ''' update to process.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
