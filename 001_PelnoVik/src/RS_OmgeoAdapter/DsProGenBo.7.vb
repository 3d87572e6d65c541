' Defines two strongly typed tables nested in the DsProGenBo DataSet: it finishes the row events,
' row removal and XML schema lookup of the daily trial balance check table, and it declares in
' full a five-column cash flag table holding a flag, a currency code, two amounts and an exchange
' rate. The public constructor builds the columns through InitClass. Clone and the serialization
' constructor instead rely on InitVars to point the column fields at columns that already exist.
' NewRow produces typed rows through NewRowFromBuilder, and each typed row event is raised only
' after the matching base DataTable handler has run. GetTypedTableSchema gives XML serialization a
' wrapper type and adds the DataSet schema to the caller's schema set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstTBCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDailyTrialBalanceMstTBCheckRow)
            
            ''' <summary>
            ''' Calls the base handler first, so the plain DataTable RowChanging event fires before
            ''' the typed event. The typed event is raised only when someone has subscribed to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' LorvoVexDailyTrialBalanceMstTBCheckRowChangingEvent is the hidden delegate field
                ' that Visual Basic creates for the event. It is Nothing until the first handler
                ' is attached.
                If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowChangingEvent) Is Nothing) Then
                    ' CType throws InvalidCastException if e.Row is not a
                    ' LorvoVexDailyTrialBalanceMstTBCheckRow. The action (Add, Change and so on)
                    ' is passed to handlers unchanged.
                    RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowChanging(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted. The base handler runs first, and then
            ''' typed subscribers get the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The check on the hidden delegate field skips building the event argument object
                ' when nobody is listening.
                If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleted(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked deleted, with the same order as the other handlers: base
            ''' first, then the typed event if it has handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleting(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted. Because of that, no pending delete is left for a later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal row As LorvoVexDailyTrialBalanceMstTBCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that stands for this table during XML serialization. The
            ''' DataSet schema is also registered in xs, so that the table's content can be
            ''' validated against it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created on each call, only so that its namespace and its
                ' serializable schema can be read.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero to any number of XSD elements before the data.
                ' MaxOccurs set to Decimal.MaxValue means the count is unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, since MinOccurs is 1
                ' and MaxOccurs keeps its default. Lax processing validates it only if a schema
                ' for that namespace is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, so the serialized form must carry the DataSet
                ' namespace and the exact table class name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must stay equal to the class name, because it names the table type
                ' in the schema.
                attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstTBCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet is fetched once. Below it is either matched
                ' against the schemas already in xs or added to xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison only runs when xs already holds at least one schema in the
                ' same target namespace. Otherwise the code goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Writes the DataSet schema to s1 once. Each candidate schema is then
                        ' written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Empties s2 before each candidate, so bytes from the previous
                            ' candidate do not stay in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length are skipped without reading. Only
                            ' candidates of equal length go on to the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams go back to the start and are read forward together,
                                ' one byte each. The loop stops when s1 runs out or when the two
                                ' bytes read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The existing type is
                                ' returned and dsSchema is not added, so the same namespace is not
                                ' registered twice.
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
                ' This is reached when xs had no schema for the namespace, or when no candidate
                ' passed the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class TBCashFlagItemDataTable
            Inherits Global.System.Data.TypedTableBase(Of TBCashFlagItemRow)
            
            ''' <summary>
            ''' These fields point at the table's five columns. InitClass sets them when it builds
            ''' the columns, and InitVars sets them again by name after Clone or deserialization.
            ''' </summary>
            Private columnCashFlag As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnSCTBAmt As Global.System.Data.DataColumn
            
            Private columnFCTBAmt As Global.System.Data.DataColumn
            
            Private columnExRate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TBCashFlagItem"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, en-US on both the
                ' table and the DataSet leaves Locale untouched here.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars set. If neither
            ''' has run, it returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCTBAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCTBAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCTBAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCTBAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExRate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which includes rows marked Deleted until changes are accepted.
            ''' Browsable(False) hides the property from designer property grids.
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
            ''' Casts the row at a position to the typed row class. An index outside 0 to Count - 1
            ''' makes the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TBCashFlagItemRow
                Get
                    Return CType(Me.Rows(index),TBCashFlagItemRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events. They are raised from the On*
            ''' overrides further down, each one after its base handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TBCashFlagItemRowChanging As TBCashFlagItemRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TBCashFlagItemRowChanged As TBCashFlagItemRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TBCashFlagItemRowDeleting As TBCashFlagItemRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TBCashFlagItemRowDeleted As TBCashFlagItemRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists. The row should come from NewTBCashFlagItemRow on
            ''' this table, and adding it fails if it already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it and adds it. The argument order must match the column order
            ''' from InitClass: CashFlag, qCurrencyCode, SCTBAmt, FCTBAmt, ExRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTBCashFlagItemRow(ByVal CashFlag As Short, ByVal qCurrencyCode As String, ByVal SCTBAmt As Decimal, ByVal FCTBAmt As Decimal, ByVal ExRate As String) As TBCashFlagItemRow
                ' NewRow goes through NewRowFromBuilder, so the row returned is a
                ' TBCashFlagItemRow and the cast succeeds.
                Dim rowTBCashFlagItemRow As TBCashFlagItemRow = CType(Me.NewRow,TBCashFlagItemRow)
                Dim columnValuesArray() As Object = New Object() {CashFlag, qCurrencyCode, SCTBAmt, FCTBAmt, ExRate}
                ' The row is still detached at this point, so the read-only amount and rate
                ' columns can be filled here. A qCurrencyCode of Nothing, or one longer than 3
                ' characters, breaks a column rule.
                rowTBCashFlagItemRow.ItemArray = columnValuesArray
                ' Adding the row raises the row changing and changed events through the On*
                ' overrides below, with the action Add.
                Me.Rows.Add(rowTBCashFlagItemRow)
                Return rowTBCashFlagItemRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As TBCashFlagItemDataTable = CType(MyBase.Clone,TBCashFlagItemDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New TBCashFlagItemDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCashFlag = MyBase.Columns("CashFlag")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnSCTBAmt = MyBase.Columns("SCTBAmt")
                Me.columnFCTBAmt = MyBase.Columns("FCTBAmt")
                Me.columnExRate = MyBase.Columns("ExRate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnSCTBAmt = New Global.System.Data.DataColumn("SCTBAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCTBAmt)
                Me.columnFCTBAmt = New Global.System.Data.DataColumn("FCTBAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCTBAmt)
                Me.columnExRate = New Global.System.Data.DataColumn("ExRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExRate)
                ' The currency code is required and limited to 3 characters. For example, "EUR" is
                ' accepted and "EURO" is rejected by MaxLength.
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' The two amounts and the exchange rate are read-only. They can be given when a
                ' row is created, but not changed once the row is in the table.
                Me.columnSCTBAmt.ReadOnly = true
                Me.columnFCTBAmt.ReadOnly = true
                Me.columnExRate.ReadOnly = true
                ' ExRate is held as a string of up to 200 characters, not as a number.
                Me.columnExRate.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTBCashFlagItemRow() As TBCashFlagItemRow
                ' This cast depends on NewRowFromBuilder returning the typed row class.
                Return CType(Me.NewRow,TBCashFlagItemRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New TBCashFlagItemRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TBCashFlagItemRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.TBCashFlagItemRowChangedEvent) Is Nothing) Then
                    RaiseEvent TBCashFlagItemRowChanged(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TBCashFlagItemRowChangingEvent) Is Nothing) Then
                    RaiseEvent TBCashFlagItemRowChanging(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TBCashFlagItemRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TBCashFlagItemRowDeleted(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TBCashFlagItemRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TBCashFlagItemRowDeleting(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName must match this class name, so that the serialized type
                ' can be matched back to TBCashFlagItemDataTable.
                attribute2.FixedValue = "TBCashFlagItemDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison is made only when xs already holds a schema in the DataSet's
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams forward together until s1 ends or until the
                                ' two bytes just read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' and dsSchema is not added.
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
                ' Registers the DataSet schema when no matching copy was found in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
