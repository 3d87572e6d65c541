' Holds typed DataTable classes nested in the DsProGenBo DataSet, each handing out strongly typed
' rows over a plain DataTable. The first table casts base rows to its row type, adds and removes
' rows, clones itself, and passes the base row-change notifications on as typed events. Its
' GetTypedTableSchema builds an XML schema type for the table and adds the DataSet's schema to the
' caller's schema set, unless a byte-identical schema is already there. The second table sets its
' name and runs InitClass inside BeginInit/EndInit, can copy settings from another table, and
' exposes a column, a row count and a typed indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            
            ''' <summary>
            ''' Typed indexer over Rows. An index outside 0 to Count-1 throws from Rows. The cast
            ''' succeeds because NewRowFromBuilder makes every row of this table the typed row
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base class has handled the change, so handlers
            ''' see the row before the change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleting As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowDeleted As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, normally one obtained from
            ''' NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow. Rows.Add rejects a row that
            ''' belongs to another table or is already in a collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. It takes no column values because
            ''' InitClass defines no columns, so the value array passed on is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Dim rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow = CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                ' An upper bound of -1 gives a zero-length array. Assigning it to ItemArray sets
                ' no column values, and the row keeps its defaults.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Return rowpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the table's structure into an instance made by CreateInstance.
            ''' InitVars then runs on the copy so any column fields it holds point at the copy's own
            ''' columns. Here InitVars is empty, so that step changes nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base Clone and Copy call this to get the new table. Returning this class rather than
            ''' a plain DataTable is what lets the CType in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable()
            End Function
            
            ''' <summary>
            ''' Runs after cloning to rebind column fields. This table has no column fields, so the
            ''' body is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Defines no columns, which is why the row-adding overload passes an empty value
            ''' array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet in Rows. The caller must pass it to
            ''' AddpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow or Rows.Add before it counts as
            ''' part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Return CType(Me.NewRow,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this hook, so every new row is created as the typed row class.
            ''' The casts in the indexer and the event handlers depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates row arrays for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ''' the typed event. The typed event reuses the original row and its DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the delegate Visual Basic keeps behind the event. It
                ' is Nothing when nobody has subscribed, and then no event-args object is built.
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanged(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChanging(Me, New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been marked deleted, mirroring OnRowDeleting, which fires
            ''' before.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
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
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, rather than marking it
            ''' Deleted and waiting for a later AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table to XML schema consumers as a sequence of wildcard elements with
            ''' two fixed attributes. As a side effect it registers the whole DataSet schema in xs,
            ''' and it adds that schema at most once when an identical copy is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is built only to read its Namespace and serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which can carry an inline schema. Lax processing validates them only when a
                ' matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires an element from the DataSet diffgram namespace.
                ' MaxOccurs is left at its default, so it appears exactly once.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, the DataSet namespace and the table type
                ' name, which together identify the typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can hold several schemas for one target namespace. Each is
                ' serialized and compared byte for byte with dsSchema, so an identical one is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so that each candidate is written into an empty stream
                            ' and its length can be compared directly with s1.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out before any byte is read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while the bytes match. For two 3-byte
                                ' streams that agree everywhere, the loop ends with s1.Position =
                                ' 3 = s1.Length; a difference at byte 2 stops it at position 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a comparison that reached the end of s1 counts as a match.
                                ' The method then returns without adding dsSchema.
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
                ' Reached when xs has no schema for the namespace or none matched byte for byte.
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
            
            ''' <summary>
            ''' BeginInit and EndInit wrap InitClass, so the table's setup is applied as one
            ''' initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from another table, each only where it differs from that table's
            ''' DataSet, so unchanged values keep coming from the DataSet this table joins. The
            ''' source table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' Used when the table is deserialized. The base restores columns and rows, and
            ''' InitVars then rebinds the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives typed code the column object, for use as a key when reading or writing row
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps this out of designer property grids. The value is simply
            ''' Rows.Count.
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
            ''' Same pattern as the first table's indexer: the cast relies on every row being
            ''' created as the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, carrying the row already cast to this table's row
            ''' class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
