' Declares two nested typed DataTables inside the DsProGenBo DataSet and routes each row's change
' and delete notifications to strongly typed events. The first table defines no columns, so its
' rows carry no values. The base DataTable creates rows through NewRowFromBuilder and copies
' tables through CreateInstance, so every row and clone has the typed classes. GetTypedTableSchema
' describes the first table for XML serialization and adds the DataSet's schema to the caller's
' schema set only when an identical schema is not already in it. The second table sets itself up
' in its constructors and exposes its qFundCode column, a row count and a typed indexer. Option
' Strict Off allows late binding and implicit narrowing conversions throughout.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, and only when at least one
        ''' handler is attached; the Changed, Deleting and Deleted events below follow the same
        ''' pattern from their matching overrides.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            Get
                ' An index outside the row range fails in the Rows collection. The cast always
                ' succeeds for rows created by this table, because NewRowFromBuilder builds every
                ' row as the typed row class.
                Return CType(Me.Rows(index),pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            ' The DataRowCollection rejects a row that already belongs to this or another table,
            ' so pass a row from NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow that has not
            ' been added yet.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            Dim rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow = CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            ' InitClass adds no columns, so the empty value array matches the column count and the
            ' row is added with nothing to assign.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            Return rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance built by CreateInstance, which
            ' makes this cast valid.
            Dim cln As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
            ' Rebinds any cached column fields to the copy's own columns; InitVars is empty for
            ' this table, so the call currently does nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table, such as during Clone or
            ' Copy, so copies keep the typed class instead of becoming a plain DataTable.
            Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            ' The new row is detached until it is passed to
            ' AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.
            Return CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The only place rows are constructed, which is why the typed casts in the indexer and
            ' the event overrides hold.
            Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the generic RowChanged listeners see the change
            ' before the typed event fires. The backing delegate is tested for Nothing so no event
            ' argument is allocated when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler propagates out of the row edit before the change is
            ' committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers can read its
            ' values only through DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            ' Remove takes the row out of the collection instead of marking it deleted, so a later
            ' DataAdapter update sees no delete for it; use the row's Delete method when the
            ' deletion must be saved.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only for its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' minOccurs 0 with Decimal.MaxValue as maxOccurs lets zero or any number of XML Schema
            ' elements appear; the diffgram element after it keeps the default maxOccurs of 1 and
            ' must appear exactly once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let the reader match this type to the DataSet namespace and to
            ' this table's class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when the set already holds schemas for the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once, and each candidate is compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write makes its length reflect only the current
                        ' candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The position test comes first so ReadByte is never called past the
                            ' end. For two 10-byte streams that differ at the fourth byte, the
                            ' loop stops with Position 4, which is not 10, so the next candidate
                            ' is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Every byte matched, so an identical schema is already registered
                                ' and is not added again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are closed on every
                    ' path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema for the namespace is byte-identical. A different
            ' schema with the same target namespace is added alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Calling InitClass between BeginInit and EndInit applies the column setup as a single
            ' initialization of the table.
            Me.TableName = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source's DataSet, so values that match keep following whichever DataSet this table
            ' joins. table.DataSet must not be Nothing, or these comparisons throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two instances of the same culture count as
            ' equal and are not copied.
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
            ' The base restores the schema and rows from the serialized data, and InitVars then
            ' rebinds the column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached columnqFundCode field, so it stays valid only while InitVars
                ' keeps that field pointing at this table's current column.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) hides this property from designer property grids; the value is
                ' always the live Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised for this table before a row change is committed, in the same way as the first
        ''' table's Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
