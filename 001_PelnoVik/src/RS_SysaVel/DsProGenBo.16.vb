' Defines two typed tables nested in a DataSet: one holds dated GL lines with fund, currency,
' short GL and debit and credit amounts, and the other exposes a TotFXGainsAmt column. Rows enter
' the first table either as caller-built rows or through an overload that packs seven values into
' ItemArray, in the column order InitClass fixes. InitVars binds the column fields by name, which
' Clone needs so a copy's typed accessors use the copy's own columns. The base row notifications
' are passed on as typed events after the base handler runs, and GetTypedTableSchema builds an XML
' schema type for the table while adding the DataSet schema to the caller's set only when no
' byte-identical copy is already there. The second table is built by a name-setting constructor
' wrapped in BeginInit and EndInit, by copying settings from another table, or by deserialization.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has handled the change; handlers get
            ''' the row cast to the typed row class and the DataRowAction, for example Add when
            ''' Rows.Add succeeds.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted; by then the row's RowState is Deleted, so reading its
            ''' current values throws unless the Original version is asked for.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                ' NewRow returns a detached row of the typed class, because the base class creates
                ' rows through NewRowFromBuilder.
                Dim rowpLorvoVexDailyTrialBalanceMstGenerateTBRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                ' Element i goes to column i, so TBDate lands in column 0 and CreditAmt in column
                ' 6; reordering the parameters or the InitClass Add calls would put values in the
                ' wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt}
                ' Each value is converted to its column type as it is set, and a string over the
                ' column's MaxLength is rejected here, for example a 31-character GLCode against
                ' its limit of 30.
                rowpLorvoVexDailyTrialBalanceMstGenerateTBRow.ItemArray = columnValuesArray
                ' Adding raises the changing and changed notifications with action Add, so the
                ' typed Changed event fires during this call.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Return rowpLorvoVexDailyTrialBalanceMstGenerateTBRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars looks each column up again by name so the fields point at the columns
                ' the clone actually holds, not at objects from the instance that built it.
                Dim cln As pLorvoVexDailyTrialBalanceMstGenerateTBDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a new instance, as in Clone, so copies
                ' keep the typed class instead of becoming a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup that finds no column returns Nothing, so a missing column leaves
                ' its field Nothing here rather than throwing.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's position. The array in
                ' AddpLorvoVexDailyTrialBalanceMstGenerateTBRow depends on it: TBDate at 0 through
                ' CreditAmt at 6.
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
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                ' After a row is in the table, assigning TBDate, qCurrencyCode, ShortGL, DebitAmt
                ' or CreditAmt throws; among the seven columns only GLCode and qFundCode stay
                ' editable.
                Me.columnTBDate.ReadOnly = true
                ' MaxLength only limits the string columns: 30 characters for GLCode, 15 for
                ' qFundCode and 200 for qCurrencyCode and ShortGL.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 200
                Me.columnShortGL.ReadOnly = true
                Me.columnShortGL.MaxLength = 200
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It is not part of the table until it is passed to
            ''' AddpLorvoVexDailyTrialBalanceMstGenerateTBRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGenerateTBRow() As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                ' No column sets a default value, so each field of the new row starts as DBNull
                ' until assigned.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates goes through this, which is what makes the casts to
                ' the typed row in the indexer and the event raisers hold.
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class the row type it should use when it builds arrays of rows
                ' for this table.
                Return GetType(pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged subscribers hear of the change
                ' before the typed event's handlers.
                MyBase.OnRowChanged(e)
                ' The backing delegate is Nothing when no handler is attached, and then no typed
                ' event args are built.
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is accepted, for example before a row added by Rows.Add
                ' becomes part of the table.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row has already been marked Deleted when this runs.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted, so handlers can still read its values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                ' Remove marks the row Deleted and accepts that change at once, so the row leaves
                ' the table and no pending delete is kept; a row not in this table makes
                ' Rows.Remove throw.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' This complex type is what every path returns; the rest of the method only
                ' decides whether the DataSet schema must also be added to xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo provides the namespace for the fixed attribute and the full
                ' schema that will be compared and possibly added.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' checked laxly, so an inline schema may come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs exactly one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name,
                ' so a schema reader can link this type back to the typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGenerateTBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set is searched only when it already holds a schema with the same target
                ' namespace; otherwise the DataSet schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' schema from staying in the stream and spoiling the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a quick first check; a 1200-byte candidate against
                            ' an 1180-byte s1 is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches Length only if every byte matched, and then the
                                ' method returns without adding a second copy of an identical
                                ' schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' ends normally or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set had the same namespace or none matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass so the table has its name when its columns are
                ' created.
                Me.TableName = "pLorvoVexSettlementTrnSelectSumGains"
                ' BeginInit and EndInit put the column setup in InitClass inside a single
                ' initialization block.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' This constructor reads table.DataSet, so the source table must belong to a
                ' DataSet or these comparisons throw a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Only a setting that differs from the source's DataSet is copied, so settings
                    ' the source shared with its DataSet are left to this table's own defaults or
                    ' its future DataSet.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, while no columns or rows
                ' are copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data; InitVars then
                ' binds the column fields by name, since InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFXGainsAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' This field is set by InitClass or by InitVars, depending on which
                    ' constructor built the table.
                    Return Me.columnTotFXGainsAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted,
                    ' so the value can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectSumGainsRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast holds because rows in this
                    ' table are created as pLorvoVexSettlementTrnSelectSumGainsRow.
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectSumGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers get the typed row and the action, like the events of the first table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanging As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanged As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleting As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
        End Class
        
    End Class
End Namespace
