' Holds two typed tables nested in the DsProGenBo dataset, each of which hands out its rows as its
' own row class instead of plain DataRow. Rows are created through NewRow, which routes into
' NewRowFromBuilder, so the indexer and the change-event overrides can cast each row directly to
' the typed row. The base DataTable notifications are passed on as typed Changing, Changed,
' Deleting and Deleted events, always after the base handler has run. GetTypedTableSchema supplies
' the XML schema used when the table is serialized, and it adds the dataset's schema to the
' caller's set only when no matching copy is found there. The second table names itself on
' construction, and its copy constructor takes only the settings that differ from the source
' table's dataset.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            
            ''' <summary>
            ''' Casts the row at a zero-based position to the typed row; an index outside 0 to
            ''' Rows.Count - 1 makes the underlying collection throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Get
                    ' The cast holds because NewRowFromBuilder below makes this table build its
                    ' rows as pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                End Get
            End Property
            
            '''<summary>
            '''Occurs when a new <see cref="pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow" /> is being changed.
            '''</summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            '''<summary>
            '''Occurs when a new <see cref="pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow" /> is successfully changed.
            '''</summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            '''<summary>
            '''Occurs when a <see cref="pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow" /> is being deleted.
            '''</summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            '''<summary>
            '''Occurs when a <see cref="pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow" /> is successfully deleted.
            '''</summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that was created by this table's NewRow; a row that already belongs
            ''' to a table is rejected by the collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, and returns that row so the caller
            ''' can keep working with it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                ' NewRow returns a detached row shaped to this table's columns; it only joins the
                ' table when the Add call below runs.
                Dim rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow = CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                ' The values array is empty, which matches the table's InitClass, since that
                ' method defines no columns.
                Dim columnValuesArray() As Object = New Object() {}
                rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Return rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            End Function
            
            ''' <summary>
            ''' Copies the structure through the base Clone, then calls InitVars on the copy so that
            ''' any per-instance references point at the copy and not at this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh table of the same class, for example
            ''' during Clone, so the result keeps the typed row behaviour.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Same as NewRow, but typed; the row is still detached until it is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Return CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates passes through here, which is what makes the typed
            ''' casts in the indexer and event overrides valid.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect, keeping it consistent with
            ''' NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so listeners of the plain RowChanged event are notified
            ''' before the typed event is raised.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Wraps the row and its DataRowAction (Add, Change, Commit and so on) so handlers
                ' receive the typed row without casting it themselves.
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied; the base handler runs first, so a base listener
            ''' that throws stops the change before the typed listeners run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this fires, the row's state is Deleted, so reading its current values in
            ''' a handler fails; only original values stay readable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the delete takes effect, while the row's values can still be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so a data adapter sees no pending delete for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider mechanism to describe this table's XML type,
            ''' and as a side effect it makes sure the dataset's schema is present in the caller's
            ''' set xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' so an inline schema may be present or absent.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram namespace with MinOccurs 1, so the
                ' serialized form must carry at least one diffgram element.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader match the
                ' serialized XML back to this dataset and this table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is serialized below and compared with the schemas already
                ' registered, so that the same schema is not added to xs a second time.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 holds the bytes of our schema once, and each candidate schema is
                        ' written into s2 so the two can be compared.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Resetting s2's length lets one stream be reused for every candidate,
                            ' so bytes from an earlier candidate cannot be left over.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop cheaply, for example for
                            ' a 1,200-byte schema against a 1,180-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops at the first pair of bytes that differ; each
                                ' ReadByte advances both streams together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read all the way to its end, the candidate is treated
                                ' as the same schema, and the type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs had no schema for the target namespace or none of the
                ' candidates matched, so the dataset's schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the table's structure is set up as one
            ''' initialization, not as a series of live changes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an existing table, for example one being rebuilt during
            ''' dataset deserialization; the source table must belong to a DataSet, or reading
            ''' table.DataSet throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value, so otherwise this table keeps following its own dataset's
                ' setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two equal CultureInfo objects
                ' count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' values the table takes over from its dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used for binary deserialization; after the base constructor restores the table,
            ''' InitVars runs so that any member references point at the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object so callers can use it in expressions, Select filters or
            ''' row indexers without spelling out its name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; the value is always the current Rows.Count,
            ''' which includes rows in the Deleted state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Same typed indexer as in the first table; an out-of-range index makes the underlying
            ''' row collection throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                End Get
            End Property
            
            '''<summary>
            '''Occurs when a new <see cref="pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow" /> is being changed.
            '''</summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
