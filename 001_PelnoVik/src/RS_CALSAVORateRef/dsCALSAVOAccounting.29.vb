' Typed DataSet tables: each wraps a DataTable so rows come out as their own row class, base row
' events are re-raised as typed events, and XML serialization is routed through a static schema
' provider. Rows reach callers through NewRowFromBuilder, and each OnRow* override lets the base
' DataTable raise its own event first, then raises the typed event with the row cast to the
' table's row class. LorvoVexWrapFeeAccrualHst_FundListDataTable holds one required string column,
' qFundCode. Its field columnqFundCode is set by InitClass on construction and reset by InitVars
' after cloning or deserialization, and the typed accessors read it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spCreateFeeAccrualJournalDataTable
            Inherits TypedTableBase(Of spCreateFeeAccrualJournalRow)
            
            ''' <summary>
            ''' The base call comes first so the untyped RowDeleted handlers run before the typed
            ''' ones. The cast to spCreateFeeAccrualJournalRow throws InvalidCastException if e.Row
            ''' is any other row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spCreateFeeAccrualJournalRowDeleted(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, so handlers can still read its current
            ''' values; an exception thrown from a handler propagates to the caller of Delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spCreateFeeAccrualJournalRowDeleting(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row stays
            ''' behind for a later update to pick up, unlike calling Delete on the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateFeeAccrualJournalRow(ByVal row As spCreateFeeAccrualJournalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute points XML serialization here for the table's schema
            ''' type. The type is a sequence of optional inline XSD elements followed by one
            ''' required diffgram element, with fixed attributes naming the dataset namespace and
            ''' the table class. As a side effect, the dataset's schema is added to xs unless an
            ''' equal one is already there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A fresh dataset is built only to read its Namespace and its serializable schema;
                ' no data is used.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses maxOccurs unbounded, so any
                ' number of inline schema elements, including none, are accepted.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element after the schemas.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateFeeAccrualJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A schema set can hold several schemas for one target namespace, so a namespace
                ' match alone does not count as already present; the contents are compared next.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams and compared byte by byte, since
                    ' XmlSchema offers no structural equality test.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2 and moves its position back to 0, so bytes
                            ' from an earlier, longer candidate cannot remain after this schema is
                            ' written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The two streams are read in step until s1 ends or two bytes
                                ' differ. Example: for two 3-byte streams that agree on byte 0 but
                                ' differ on byte 1, the loop stops with s1.Position at 2, so the
                                ' check below fails and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here skips xs.Add, so a schema that compares equal is
                                ' not added to the set a second time.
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
                ' Reached when xs has no schema for the namespace or none of its schemas compared
                ' equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LorvoVexWrapFeeAccrualHst_FundListDataTable
            Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualHst_FundListRow)
            
            ''' <summary>
            ''' Cached reference to the qFundCode column, so qFundCodeColumn and typed row access
            ''' avoid a lookup by name.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexWrapFeeAccrualHst_FundList"
                ' InitClass runs between BeginInit and EndInit, so the column is added and its
                ' constraints are set while the table is in initialization mode.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values, so settings that match the DataSet keep following it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, so only
                ' InitVars is needed to point the field at the restored qFundCode column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows in the Deleted state that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualHst_FundListRow
                Get
                    ' The cast works because NewRowFromBuilder always builds
                    ' LorvoVexWrapFeeAccrualHst_FundListRow. An index outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualHst_FundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides below, each after the
            ''' base event has run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHst_FundListRowChanging As LorvoVexWrapFeeAccrualHst_FundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHst_FundListRowChanged As LorvoVexWrapFeeAccrualHst_FundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHst_FundListRowDeleting As LorvoVexWrapFeeAccrualHst_FundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHst_FundListRowDeleted As LorvoVexWrapFeeAccrualHst_FundListRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexWrapFeeAccrualHst_FundListRow(ByVal row As LorvoVexWrapFeeAccrualHst_FundListRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexWrapFeeAccrualHst_FundListRow(ByVal qFundCode As String) As LorvoVexWrapFeeAccrualHst_FundListRow
                Dim rowLorvoVexWrapFeeAccrualHst_FundListRow As LorvoVexWrapFeeAccrualHst_FundListRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualHst_FundListRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode}
                rowLorvoVexWrapFeeAccrualHst_FundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexWrapFeeAccrualHst_FundListRow)
                Return rowLorvoVexWrapFeeAccrualHst_FundListRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance, so the cast holds.
                ' InitVars then points the clone's field at the clone's own qFundCode column
                ' instead of this table's.
                Dim cln As LorvoVexWrapFeeAccrualHst_FundListDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualHst_FundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this to create copies, and it returns the typed table class
                ' instead of a plain DataTable.
                Return New LorvoVexWrapFeeAccrualHst_FundListDataTable
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the column by name, so columnqFundCode is Nothing if the table has no
                ' qFundCode column.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes qFundCode as a child element in XML. AllowDBNull
                ' false means Rows.Add rejects a row whose qFundCode is DBNull.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexWrapFeeAccrualHst_FundListRow() As LorvoVexWrapFeeAccrualHst_FundListRow
                ' The new row is detached and is not part of Rows until it is passed to
                ' AddLorvoVexWrapFeeAccrualHst_FundListRow.
                Return CType(Me.NewRow,LorvoVexWrapFeeAccrualHst_FundListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Because the base DataTable creates its rows here, the casts in Item, the New-row
                ' factory and the event overrides hold for rows of this table.
                Return New LorvoVexWrapFeeAccrualHst_FundListRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class this table holds, for example when it
                ' creates arrays of rows.
                Return GetType(LorvoVexWrapFeeAccrualHst_FundListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first, then typed subscribers receive the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexWrapFeeAccrualHst_FundListRowChanged(Me, New LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHst_FundListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed; an exception from a handler propagates to
                ' the code that changed the row.
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexWrapFeeAccrualHst_FundListRowChanging(Me, New LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHst_FundListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexWrapFeeAccrualHst_FundListRowDeleted(Me, New LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHst_FundListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexWrapFeeAccrualHst_FundListRowDeleting(Me, New LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHst_FundListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexWrapFeeAccrualHst_FundListRow(ByVal row As LorvoVexWrapFeeAccrualHst_FundListRow)
                ' Like the other Remove method, the row is removed outright and its deletion is
                ' accepted at once, so no Deleted row is left behind.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This fixed value names the table class, which lets schema consumers tell this
                ' table's type apart from the other tables in the same dataset namespace.
                attribute2.FixedValue = "LorvoVexWrapFeeAccrualHst_FundListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetFundBizDateBankBalanceDataTable
            Inherits TypedTableBase(Of GetFundBizDateBankBalanceRow)
            
            ''' <summary>
            ''' Cached reference to the BankBalance column of this table.
            ''' </summary>
            Private columnBankBalance As DataColumn
            
        End Class
        
    End Class
    
End Namespace
