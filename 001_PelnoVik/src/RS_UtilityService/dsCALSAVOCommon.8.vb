' Defines typed DataTable classes for the dsCALSAVOCommon DataSet: the deletion hooks and schema
' provider of StockViewDropListDataTable, the column-less pExecQueryDataTable, and
' aaDORDAVIOExchangeCalsavoDataTable with its seven column fields. The first two tables override
' the DataTable row-event hooks so that, after the base handling, they raise a typed event
' carrying the row cast to their own row class. pExecQueryDataTable builds its rows through
' NewRowFromBuilder, so the casts in its Item property and its event hooks see pExecQueryRow
' objects. GetTypedTableSchema is the XmlSchemaProvider entry point: it describes a table as any
' XSD content followed by one diffgram. It also adds the DataSet's schema to the caller's set
' unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits DataSet
        
        Partial Public Class StockViewDropListDataTable
            Inherits TypedTableBase(Of StockViewDropListRow)
            
            ''' <summary>
            ''' The base hook runs first, so the plain DataTable.RowDeleted event fires before the
            ''' typed one. The typed event is raised only when a handler is attached, which is
            ''' tested through the hidden StockViewDropListRowDeletedEvent delegate field that
            ''' Visual Basic creates for the event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.StockViewDropListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent StockViewDropListRowDeleted(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted, so handlers of the typed Deleting event can
            ''' still read the row's current values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.StockViewDropListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent StockViewDropListRowDeleting(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ''' deletion is left for a later adapter update; call Delete on the row when the
            ''' database must see the removal.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveStockViewDropListRow(ByVal row As StockViewDropListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider attribute when a serializer needs this table's
            ''' XSD type. It returns a complex type and, as a side effect, makes sure the DataSet
            ''' schema is in xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dsCALSAVOCommon is built only to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' First particle: any number of elements from the XSD namespace (MinOccurs 0,
                ' MaxOccurs unbounded), validated laxly, so an inline schema may or may not
                ' precede the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a reader can tell which DataSet namespace
                ' and which table class the XML belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "StockViewDropListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is used, not a per-table one, because the table type
                ' lives inside it.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a duplicate
                ' check needed; otherwise execution falls straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and compared against each
                        ' candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is emptied for each candidate so bytes from an earlier, longer
                            ' schema never linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Bytes are read in step from both streams until a pair differs or
                                ' s1 is exhausted. Example: with both streams 1200 bytes long and
                                ' the first difference at offset 500, the loop stops with
                                ' s1.Position at 501, below 1200, so this candidate does not
                                ' count.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a scan that reaches the end of s1 treats the schema as
                                ' already present, and the type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally so the memory streams are released even when
                        ' a Write call throws or the early Return is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none that compared equal, so
                ' the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pExecQueryDataTable
            Inherits TypedTableBase(Of pExecQueryRow)
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit so that any schema setup it does is
            ''' applied as a single initialization; for this table InitClass is empty, so the table
            ''' starts with no columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pExecQuery"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' table must belong to a DataSet, because its DataSet's settings are read.
            ''' CaseSensitive, Locale (compared by culture name) and Namespace are copied only where
            ''' the source table overrides its DataSet, so elsewhere the new table keeps following
            ''' the DataSet defaults.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' Used during binary deserialization: the base constructor restores the table, then
            ''' InitVars rebinds column fields to the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pExecQueryRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection; the
                    ' cast holds because rows are created by NewRowFromBuilder.
                    Return CType(Me.Rows(index),pExecQueryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow* overrides below and give handlers a
            ''' pExecQueryRow instead of a plain DataRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowChanging As pExecQueryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowChanged As pExecQueryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowDeleting As pExecQueryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowDeleted As pExecQueryRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpExecQueryRow on this table; Rows.Add throws if the row
            ''' already belongs to this or another table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpExecQueryRow(ByVal row As pExecQueryRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpExecQueryRow() As pExecQueryRow
                ' The row is created detached, filled, then added, so it appears in the table only
                ' once its values are set.
                Dim rowpExecQueryRow As pExecQueryRow = CType(Me.NewRow,pExecQueryRow)
                ' An empty value array matches the table's zero columns, so the new row carries no
                ' data.
                Dim columnValuesArray() As Object = New Object() {}
                rowpExecQueryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpExecQueryRow)
                Return rowpExecQueryRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance;
                ' InitVars then points any column fields at the clone's own columns instead of
                ' this table's.
                Dim cln As pExecQueryDataTable = CType(MyBase.Clone,pExecQueryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Ensures the base Clone and Copy produce a pExecQueryDataTable, which the cast in
                ' Clone depends on.
                Return New pExecQueryDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because this table declares no column fields that would need rebinding after
            ''' Clone or deserialization.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so neither constructor adds any columns to this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpExecQueryRow() As pExecQueryRow
                ' NewRow returns a detached row; it joins the table only when passed to
                ' AddpExecQueryRow or Rows.Add.
                Return CType(Me.NewRow,pExecQueryRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which is how every row in this table ends up as a
                ' pExecQueryRow.
                Return New pExecQueryRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(pExecQueryRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as the other hooks: base RowChanged fires first, then the typed
                ' event only if a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pExecQueryRowChangedEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowChanged(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed to the row, so a handler that throws here
                ' stops that change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pExecQueryRowChangingEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowChanging(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted; reading its current values at this point
                ' throws, so handlers should use the Original version if they need data.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pExecQueryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowDeleted(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised while the row is still intact, which makes this the last point to inspect
                ' its current values before deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pExecQueryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowDeleting(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepExecQueryRow(ByVal row As pExecQueryRow)
                ' Detaches the row outright rather than marking it Deleted, so it leaves no
                ' pending deletion behind.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema procedure as the StockViewDropList table; only the fixed tableTypeName
            ''' value differs, so both tables end up sharing the one DataSet schema in xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pExecQueryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison keeps repeated calls for different tables from adding the
                ' same DataSet schema to xs twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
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
                                
                                ' Stops at the first differing byte pair; only a scan that reaches
                                ' the end of s1 counts as a match.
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
                ' Adds the DataSet schema once no equal copy was found for its target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOExchangeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOExchangeCalsavoRow)
            
            ''' <summary>
            ''' The seven column fields are read by the column properties below; Clone and
            ''' deserialization must rebind them to the new table's columns, which is why those
            ''' paths call InitVars.
            ''' </summary>
            Private columnqExchgCode As DataColumn
            
            Private columnExchgName As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnSettlementLeg As DataColumn
            
            Private columnLotRounding As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table is named aaDORDAVIOExchangeCalsavo, and InitClass sets up its columns
            ''' inside BeginInit and EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOExchangeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' As with pExecQueryDataTable, table must belong to a DataSet, and only settings that
            ''' differ from that DataSet are copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' After the base restores the serialized table, InitVars rebinds the seven column
            ''' fields to the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the DataColumn objects themselves, letting callers
            ''' reach a column without looking it up by name string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExchgCodeColumn() As DataColumn
                Get
                    Return Me.columnqExchgCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgNameColumn() As DataColumn
                Get
                    Return Me.columnExchgName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementLegColumn() As DataColumn
                Get
                    Return Me.columnSettlementLeg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LotRoundingColumn() As DataColumn
                Get
                    Return Me.columnLotRounding
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; it only reports Rows.Count.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Throws from the Rows collection for an index outside 0 to Count minus 1, and the
            ''' cast assumes every row is an aaDORDAVIOExchangeCalsavoRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOExchangeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOExchangeCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
