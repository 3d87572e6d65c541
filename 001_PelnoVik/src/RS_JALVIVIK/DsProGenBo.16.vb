' Holds part of a typed DataSet with two nested typed tables. Each table reads, adds and creates
' rows through the base DataTable, then casts them to its own row type. Rows become typed because
' the base NewRow calls NewRowFromBuilder. The On* overrides call the base handler first and then
' raise the matching typed event, but only when a handler is attached. GetTypedTableSchema
' describes the first table for XML serialization and adds the DataSet's schema to the caller's
' schema set only if an identical copy is not already there. The second table runs its column
' setup between BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            
            ''' <summary>
            ''' Returns the row at a zero-based position, cast to the typed row. An index outside 0
            ''' to Count-1 throws from the Rows collection. The cast holds because NewRowFromBuilder
            ''' is where rows are made.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed, with the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted; a row in the Deleted state throws if its current values
            ''' are read, so handlers should not read them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                ' Rows.Add throws if the row already belongs to a table, this one or another, so a
                ' row is never added twice.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                Dim rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow = CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                ' New Object(-1) {} is a zero-length array, so no column values are supplied and
                ' the row is added with nothing filled in.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.ItemArray = columnValuesArray
                ' Adding raises Changing and then Changed with the Add action, before the row is
                ' returned.
                Me.Rows.Add(rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Return rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and builds the copy through
                ' CreateInstance, which is why the cast to this table type succeeds. InitVars then
                ' runs on the copy.
                Dim cln As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations that build a new table, such as Clone, call this, so a copy
                ' keeps this type rather than a plain DataTable.
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable()
            End Function
            
            ''' <summary>
            ''' Called on a clone and after deserialization. Its body is empty, so neither needs
            ''' further setup here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty body, so constructing this table adds no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                ' The new row is detached: it has the table's schema but joins Rows only when
                ' passed to an Add method.
                Return CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this with its builder, which is how every row created for
                ' this table becomes the typed row.
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type the table holds, so it must match the type
                ' NewRowFromBuilder returns.
                Return GetType(pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' the typed event. The Nothing test on the event's backing delegate skips building
                ' event args when no one listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged. An exception thrown by a handler propagates out of
                ' the call that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Base handler first, then the typed Deleted event, wrapping the same row and
                ' action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted; handlers still see its values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                ' Remove takes the row out of the collection at once, unlike Delete, which only
                ' marks it. The Deleting and Deleted events still fire.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute so XML serialization can get this table's
            ''' schema. Returns a complex type holding a lax sequence: any number of elements from
            ''' the XML Schema namespace, then one required diffgram element, plus two fixed
            ''' attributes that identify the DataSet namespace and this table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built only to read its Namespace and schema, not to hold
                ' data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model writes an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the DataSet's namespace so a reader can tie this table type back to the
                ' DataSet schema added below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas under the same target namespace, each one is
                ' compared byte for byte. An identical schema is not added twice, while a
                ' different schema sharing the namespace still leads to the add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2 in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes before the next
                            ' one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte scan runs
                            ' only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1. For two 500-byte schemas that differ at
                                ' byte 120, the loop stops with Position 121, short of 500, so
                                ' there is no match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding, and Finally still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both memory streams
                        ' are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no identical schema was found, so the
                ' DataSet schema is registered before the type is returned.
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
            ''' The only column field declared for this table. qFundCodeColumn returns it as is, so
            ''' it reads Nothing until it is assigned.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before column setup. BeginInit and EndInit bracket InitClass so
                ' the table's setup is finalized together at EndInit.
                Me.TableName = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings only; no columns or rows come from the source table.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet's value. Otherwise the new table keeps inheriting these from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their ToString names, so two distinct CultureInfo
                ' objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without condition.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the serialized table. InitVars then runs on the
                ' restored table.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Get
                    ' Same contract as the other table's indexer: a zero-based index, a cast to
                    ' the typed row, and a throw outside 0 to Count-1.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, carrying the typed row and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
