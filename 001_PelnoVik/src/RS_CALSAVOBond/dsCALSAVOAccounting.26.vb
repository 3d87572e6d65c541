' Defines typed DataTable classes nested in the dsCALSAVOAccounting DataSet: one holds rows with a
' single read-only Decimal BankBalance column, and the other offers typed counting, indexing and
' row-change events for its own row type. The parameterless constructors build the schema through
' InitClass between BeginInit and EndInit. The copy and deserialization constructors instead rely
' on InitVars to re-bind the column field to a column that already exists. Base row events are
' re-raised as typed events carrying the cast row. GetTypedTableSchema lets XML serialization
' describe the table, adding the DataSet's schema to a shared schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class GetFundBizDateBankBalanceDataTable
            Inherits System.Data.TypedTableBase(Of GetFundBizDateBankBalanceRow)
            
            ''' <summary>
            ''' Builds an empty table with its fixed name; InitClass runs inside BeginInit/EndInit
            ''' so adding the column is treated as one initialization step rather than a series of
            ''' live schema changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "GetFundBizDateBankBalance"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' DataSet's values, so matching values stay inherited from the DataSet. Locales are
            ''' compared by their culture names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            ''' The base constructor restores columns and rows from the serialized data, so
            ''' InitClass must not run again; InitVars then re-binds columnBankBalance, without
            ''' which BankBalanceColumn would return Nothing after deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankBalanceColumn() As System.Data.DataColumn
                Get
                    ' The field is set either by InitClass, for new tables, or by InitVars, after
                    ' cloning or deserialization.
                    Return Me.columnBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataRowCollection.Count includes rows marked Deleted that have not yet been
                    ' accepted, so this can exceed the number of rows that will survive
                    ' AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetFundBizDateBankBalanceRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                    ' GetFundBizDateBankBalanceRow; an index outside 0 to Count-1 throws from the
                    ' Rows indexer.
                    Return CType(Me.Rows(index),GetFundBizDateBankBalanceRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
                ' The row should come from NewGetFundBizDateBankBalanceRow on this table; Rows.Add
                ' rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddGetFundBizDateBankBalanceRow(ByVal BankBalance As Decimal) As GetFundBizDateBankBalanceRow
                ' Creates a detached typed row, fills it from an array whose one element lines up
                ' with the single BankBalance column, then adds it, so
                ' AddGetFundBizDateBankBalanceRow(1250.75D) appends one row whose BankBalance
                ' reads 1250.75.
                Dim rowGetFundBizDateBankBalanceRow As GetFundBizDateBankBalanceRow = CType(Me.NewRow,GetFundBizDateBankBalanceRow)
                Dim columnValuesArray() As Object = New Object() {BankBalance}
                rowGetFundBizDateBankBalanceRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowGetFundBizDateBankBalanceRow)
                Return rowGetFundBizDateBankBalanceRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance
                ' but does not copy the typed column field, so InitVars must look the column up
                ' again on the clone.
                Dim cln As GetFundBizDateBankBalanceDataTable = CType(MyBase.Clone,GetFundBizDateBankBalanceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Base Clone and Copy call this to get the new table, so the result is this typed
                ' class and the cast in Clone succeeds.
                Return New GetFundBizDateBankBalanceDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name; if no column named BankBalance exists, the field
                ' becomes Nothing rather than throwing.
                Me.columnBankBalance = MyBase.Columns("BankBalance")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Decimal column with no expression; MappingType.Element makes its value serialize
                ' as a child element in XML output.
                Me.columnBankBalance = New System.Data.DataColumn("BankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankBalance)
                ' Read-only so code holding a row cannot edit the balance in place through the
                ' row's BankBalance property.
                Me.columnBankBalance.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewGetFundBizDateBankBalanceRow() As GetFundBizDateBankBalanceRow
                ' The row is created detached; it appears in Rows only after it is passed to
                ' AddGetFundBizDateBankBalanceRow.
                Return CType(Me.NewRow,GetFundBizDateBankBalanceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow, so every row this table produces is the typed row
                ' class.
                Return New GetFundBizDateBankBalanceRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds arrays of rows.
                Return GetType(GetFundBizDateBankBalanceRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so the untyped RowChanged event still fires; the
                ' typed event is raised only when a handler is subscribed, with the row cast to
                ' the typed row and the original action passed through.
                MyBase.OnRowChanged(e)
                If (Not (Me.GetFundBizDateBankBalanceRowChangedEvent) Is Nothing) Then
                    RaiseEvent GetFundBizDateBankBalanceRowChanged(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but fired before the change is applied, so
                ' handlers see the row's pending action.
                MyBase.OnRowChanging(e)
                If (Not (Me.GetFundBizDateBankBalanceRowChangingEvent) Is Nothing) Then
                    RaiseEvent GetFundBizDateBankBalanceRowChanging(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fired after a row has been marked deleted; the row object is still passed to
                ' typed handlers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.GetFundBizDateBankBalanceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent GetFundBizDateBankBalanceRowDeleted(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fired before a row is marked deleted, again only when a typed handler is
                ' subscribed.
                MyBase.OnRowDeleting(e)
                If (Not (Me.GetFundBizDateBankBalanceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent GetFundBizDateBankBalanceRowDeleting(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
                ' Rows.Remove detaches the row outright, unlike Delete, so no Deleted-state row
                ' remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that serialization uses for this table: a sequence with
            ''' any number of XML Schema elements plus one required diffgram element, both validated
            ''' laxly, and two fixed attributes naming the DataSet namespace and the table type. It
            ''' also ensures the DataSet's own schema is registered in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value that stands for an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "GetFundBizDateBankBalanceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serialized DataSet schema is what the identity check below compares against
                ' schemas already held under the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this namespace is a byte comparison
                ' needed; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate is rewritten
                        ' into s2 on every pass.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 keeps bytes from an earlier, longer candidate from
                            ' affecting the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first; only candidates of exactly the same
                            ' size get the byte-by-byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until s1 is exhausted or a byte
                                ' differs; a mismatch in byte 40 of 100 stops the loop with
                                ' Position at 40, short of Length 100, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and returning here avoids adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as on
                        ' normal exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte, so
                ' this schema is registered in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spSELDALIXNonWrapNPRSCashTransferDataTable
            Inherits System.Data.TypedTableBase(Of spSELDALIXNonWrapNPRSCashTransferRow)
            
            ''' <summary>
            ''' Same construction order as the balance table: name first, then InitClass inside
            ''' BeginInit/EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spSELDALIXNonWrapNPRSCashTransfer"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings only; CaseSensitive, Locale and Namespace are taken over
            ''' just when they differ from the source table's DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            ''' Columns come back from the serialized data, and InitVars re-binds the typed column
            ''' fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spSELDALIXNonWrapNPRSCashTransferRow
                Get
                    ' This cast relies on the table creating only
                    ' spSELDALIXNonWrapNPRSCashTransferRow instances.
                    Return CType(Me.Rows(index),spSELDALIXNonWrapNPRSCashTransferRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared with the table's own handler delegate type, so subscribers are typed to
            ''' this table's rows rather than to a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSELDALIXNonWrapNPRSCashTransferRowChanging As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
            
            ''' <summary>
            ''' Companion to the changing event, using the same typed handler delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSELDALIXNonWrapNPRSCashTransferRowChanged As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
