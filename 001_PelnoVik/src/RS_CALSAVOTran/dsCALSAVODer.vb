' Defines two strongly typed tables inside the dsCALSAVODer data set: one stores a minimum and
' maximum hedge ratio per fund code and hedge currency, and the other holds forward curve rows
' with bid, offer and delta columns. For a new table, InitClass builds the columns and constraint,
' and the column fields point at them. After cloning or deserialization, InitVars instead looks
' the existing columns up by name. Rows are created through NewRow, which the overridden
' NewRowFromBuilder turns into the typed row class. Base row events run first and are then
' re-raised as typed events. GetTypedTableSchema lets XML serialization describe a table by
' referring to the data set's schema, which it registers once per schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerCurHedgeRatioCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerCurHedgeRatioCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row can still be read, before the deletion takes
        ''' effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCurHedgeRatioCalsavoRowDeleting As aaDerCurHedgeRatioCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked deleted, so its current values can no
        ''' longer be read normally.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCurHedgeRatioCalsavoRowDeleted As aaDerCurHedgeRatioCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that came from NewaaDerCurHedgeRatioCalsavoRow; a row made by another table,
        ''' or one already added, is rejected by the rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerCurHedgeRatioCalsavoRow(ByVal row As aaDerCurHedgeRatioCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it so the caller can keep a typed
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerCurHedgeRatioCalsavoRow(ByVal qFundCode As String, ByVal HedgeCurrency As String, ByVal MinHedgeRatio As Double, ByVal MaxHedgeRatio As Double) As aaDerCurHedgeRatioCalsavoRow
            Dim rowaaDerCurHedgeRatioCalsavoRow As aaDerCurHedgeRatioCalsavoRow = CType(Me.NewRow,aaDerCurHedgeRatioCalsavoRow)
            ' The array order must match the column order built in InitClass: fund code, currency,
            ' minimum, then maximum.
            Dim columnValuesArray() As Object = New Object() {qFundCode, HedgeCurrency, MinHedgeRatio, MaxHedgeRatio}
            ' Assigning ItemArray checks each value against its column, so a currency longer than
            ' three characters, such as "GBPX", throws here; "GBP" fits.
            rowaaDerCurHedgeRatioCalsavoRow.ItemArray = columnValuesArray
            ' Adding checks the unique key, so a second row with the same fund code and currency
            ' throws instead of being stored twice.
            Me.Rows.Add(rowaaDerCurHedgeRatioCalsavoRow)
            Return rowaaDerCurHedgeRatioCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key that InitClass declares, passing values in key order: fund
        ''' code first, then currency. Returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeHedgeCurrency(ByVal qFundCode As String, ByVal HedgeCurrency As String) As aaDerCurHedgeRatioCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, HedgeCurrency}),aaDerCurHedgeRatioCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema but not the typed column fields, so InitVars rebinds
        ''' them to the clone's own columns; otherwise they would still point at this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDerCurHedgeRatioCalsavoDataTable = CType(MyBase.Clone,aaDerCurHedgeRatioCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone calls this to create the copy, which is why the CType in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDerCurHedgeRatioCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields by name; the names must match exactly those given in InitClass,
        ''' or a field is left as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnHedgeCurrency = MyBase.Columns("HedgeCurrency")
            Me.columnMinHedgeRatio = MyBase.Columns("MinHedgeRatio")
            Me.columnMaxHedgeRatio = MyBase.Columns("MaxHedgeRatio")
        End Sub
        
        ''' <summary>
        ''' Builds the schema for a newly constructed table; clones and deserialized tables get
        ''' theirs from the base class and use InitVars instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnHedgeCurrency = New Global.System.Data.DataColumn("HedgeCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHedgeCurrency)
            Me.columnMinHedgeRatio = New Global.System.Data.DataColumn("MinHedgeRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinHedgeRatio)
            Me.columnMaxHedgeRatio = New Global.System.Data.DataColumn("MaxHedgeRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxHedgeRatio)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' and FindByqFundCodeHedgeCurrency depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnHedgeCurrency}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' Values longer than the MaxLength set here and for the currency column are rejected
            ' when assigned, so these limits bound what the table can hold.
            Me.columnqFundCode.MaxLength = 15
            Me.columnHedgeCurrency.AllowDBNull = false
            Me.columnHedgeCurrency.MaxLength = 3
            Me.columnMinHedgeRatio.AllowDBNull = false
            Me.columnMaxHedgeRatio.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; it is not in the table until it is passed to
        ''' AddaaDerCurHedgeRatioCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerCurHedgeRatioCalsavoRow() As aaDerCurHedgeRatioCalsavoRow
            Return CType(Me.NewRow,aaDerCurHedgeRatioCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The table calls this for every new row, which is what makes NewRow return the typed row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDerCurHedgeRatioCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, for example when it creates row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDerCurHedgeRatioCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first. The typed event is raised only when its backing delegate has
        ''' handlers, so no event-args object is made otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDerCurHedgeRatioCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerCurHedgeRatioCalsavoRowChanged(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed, so a handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerCurHedgeRatioCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerCurHedgeRatioCalsavoRowChanging(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but for completed deletions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerCurHedgeRatioCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerCurHedgeRatioCalsavoRowDeleted(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws during this pre-deletion event cancels the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerCurHedgeRatioCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerCurHedgeRatioCalsavoRowDeleting(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removing drops the row outright rather than marking it deleted, so no delete is left for
        ''' a later save to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerCurHedgeRatioCalsavoRow(ByVal row As aaDerCurHedgeRatioCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProvider entry point. It describes the table as a sequence of wildcard elements
        ''' plus two fixed attributes naming the data set namespace and the table type, and it makes
        ''' sure the data set's own schema is in the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set instance supplies both the namespace and the full schema.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded elements from the XML Schema namespace allow an inline schema to
            ' appear or not.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the diffgram namespace is required, since MaxOccurs stays
            ' at its default of one; it carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerCurHedgeRatioCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only a schema already registered under the same target namespace can be a duplicate,
            ' so the byte comparison is skipped otherwise.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The same stream is reused for each candidate, so it is emptied first to
                        ' avoid comparing against bytes left from the previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap filter; schemas of different size cannot match
                        ' byte for byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while bytes agree. If two 100-byte schemas
                            ' differ at byte 40, the loop stops with s1 at position 40, short of
                            ' 100, so the search moves to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match reaches the end of s1. Returning here leaves the
                            ' set unchanged, so the same schema is not added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when the namespace was absent.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFwdCurveHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFwdCurveHstRow)
        
        ''' <summary>
        ''' The name is set before BeginInit and InitClass so that the columns and constraint are
        ''' built under the final table name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFwdCurveHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows. The table
        ''' passed in must belong to a data set, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only when the source table overrides its data set, so values
            ' inherited from the data set stay inherited instead of being pinned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, which avoids treating two equal culture
            ' objects as different.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no data-set-level value to inherit, so they are
            ' copied as they are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns, constraints and rows from the stream; InitVars then binds the
        ''' column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field set at construction, so callers can use the
        ''' column in expressions, sorts or bindings without a string lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OfferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BidCPDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBidCPDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BidSLDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBidSLDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OfferCPDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfferCPDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OfferSLDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfferSLDelta
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; it is hidden from designer property browsers.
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
        ''' Indexes are zero based. An out-of-range index throws from the rows collection, and the
        ''' result is cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFwdCurveHstRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOFwdCurveHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events follow the same raise-after-base pattern as the first table,
        ''' with a changing and a deleting event that fire before the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFwdCurveHstRowChanging As aaDORDAVIOFwdCurveHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFwdCurveHstRowChanged As aaDORDAVIOFwdCurveHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFwdCurveHstRowDeleting As aaDORDAVIOFwdCurveHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFwdCurveHstRowDeleted As aaDORDAVIOFwdCurveHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
