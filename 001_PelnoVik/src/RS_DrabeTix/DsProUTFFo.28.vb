' Holds part of a typed DataSet with two typed tables: the listing table, whose members here
' create typed rows, turn row change and delete notifications into typed events, and describe the
' table to XML serialization, and the order history table, which exposes sixteen typed columns
' plus typed add, find and index access. Rows reach callers through DataTable.NewRow, which calls
' the overridden NewRowFromBuilder, so the casts to the typed row classes hold for rows these
' tables create. The order history table keeps its DataColumn objects in private fields that
' InitVars fills by name, and these must be filled again whenever the base class builds an
' instance without the typed constructor, as after Clone or deserialization. GetTypedTableSchema
' adds the dataset schema to the caller's schema set only when no byte-identical copy is already
' there.
Option Strict On
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFFoListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFFoListingRow)
        
        ''' <summary>
        ''' Returns a blank typed row that is not yet in the table; the cast holds because NewRow
        ''' builds rows through NewRowFromBuilder below, and the row only joins the table once it is
        ''' added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFFoListingRow() As spUTFFoListingRow
            Return CType(Me.NewRow,spUTFFoListingRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it makes a row, so rows it creates, including those
        ''' built while loading data, are spUTFFoListingRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUTFFoListingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use, for instance when it builds typed row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUTFFoListingRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed event. The check reads the
        ''' hidden backing field Visual Basic creates for the event, so the typed wrapper is only
        ''' allocated when at least one handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spUTFFoListingRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFFoListingRowChanged(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the notification raised before the change is applied;
        ''' e.Action tells handlers which kind of change is pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFFoListingRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFFoListingRowChanging(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised once the deletion has taken effect, so handlers should not rely on reading the
        ''' row's current values at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFFoListingRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFFoListingRowDeleted(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while the row's values can still be read; handlers get the
        ''' same typed wrapper as the other notifications.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFFoListingRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFFoListingRowDeleting(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no pending delete is left behind for a later adapter update; the row's Delete method
        ''' is what leaves such a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFFoListingRow(ByVal row As spUTFFoListingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when the table is serialized on its own: a sequence of
        ''' wildcard elements plus two fixed attributes naming the dataset namespace and the table
        ''' type. As a side effect it makes sure the caller's schema set contains the dataset
        ''' schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' First particle: any number of elements from the XML Schema namespace, zero allowed,
            ' validated laxly, which leaves room for an inline schema ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: at least one element from the diffgram namespace, which carries the
            ' table's rows and their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader check that the XML belongs to this dataset
            ' namespace and to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFFoListingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Rather than add a second schema under a namespace the set already knows, the code
            ' first checks whether a schema there has exactly the same serialized bytes as the
            ' dataset schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate is written into
                    ' s2, which is emptied first so earlier bytes do not linger.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot hold the same schema, so the byte
                        ' scan runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end or at the first
                            ' unequal byte; the loop body is empty because the condition does the
                            ' work. With two 500-byte schemas that differ at byte 37, the loop
                            ' stops with s1.Position at 38 rather than 500, so the next candidate
                            ' is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched; returning here skips the
                            ' Add, and the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and the fall-through path, so the memory
                    ' streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new to the set or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaUTFRSPOrderHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPOrderHstRow)
        
        ''' <summary>
        ''' Column references read by the typed column properties; InitVars fills them from the
        ''' Columns collection by name, and until then they are Nothing.
        ''' </summary>
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnCapTrnID As Global.System.Data.DataColumn
        
        Private columnUTFTrnID As Global.System.Data.DataColumn
        
        Private columnqFundPortfolioCode As Global.System.Data.DataColumn
        
        Private columnqUTFStockCode As Global.System.Data.DataColumn
        
        Private columnRSPID As Global.System.Data.DataColumn
        
        Private columnIMNo As Global.System.Data.DataColumn
        
        Private columnRegPayAmt As Global.System.Data.DataColumn
        
        Private columnPayCurr As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnSwiftCode As Global.System.Data.DataColumn
        
        Private columnRSPDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the table's setup is treated as one
        ''' initialization step and finished together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaUTFRSPOrderHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without copying its columns or rows. Case
        ''' sensitivity, locale and namespace are copied only when the source overrides its
        ''' DataSet's value, so a setting the source inherits stays inherited here; prefix and
        ''' minimum capacity are always copied. The source has to belong to a DataSet, since its
        ''' DataSet properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, that is by culture name.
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
        ''' Deserialization constructor: the base restores the table from the serialization info,
        ''' and InitVars then binds the cached column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, so it gives Nothing if InitVars has not
        ''' yet run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundPortfolioCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundPortfolioCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RSPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IMNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegPayAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegPayAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwiftCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwiftCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RSPDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSPDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted whose deletion has not yet been
        ''' accepted.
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
        ''' Positional access into Rows with a cast to the typed row; an index outside 0 to Count
        ''' minus 1 throws from the underlying collection, and rows marked Deleted are still
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFRSPOrderHstRow
            Get
                Return CType(Me.Rows(index),aaUTFRSPOrderHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, each handing the affected row to handlers as
        ''' aaUTFRSPOrderHstRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstRowChanging As aaUTFRSPOrderHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstRowChanged As aaUTFRSPOrderHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstRowDeleting As aaUTFRSPOrderHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFRSPOrderHstRowDeleted As aaUTFRSPOrderHstRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was created by this table and is not yet attached to any table; the base
        ''' collection rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFRSPOrderHstRow(ByVal row As aaUTFRSPOrderHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Values go into ItemArray by position, so the array
        ''' order has to match the column order: the 16 arguments fill columns 0 to 15, HistoryDate
        ''' first and KeyInBy last. If a value cannot be stored in its column the assignment throws
        ''' before Rows.Add and the table is left unchanged; a key or constraint violation throws
        ''' from Rows.Add instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaUTFRSPOrderHstRow(ByVal HistoryDate As Date, ByVal CapTrnID As String, ByVal UTFTrnID As String, ByVal qFundPortfolioCode As String, ByVal qUTFStockCode As String, ByVal RSPID As String, ByVal IMNo As String, ByVal RegPayAmt As Decimal, ByVal PayCurr As String, ByVal qBankAccNo As String, ByVal SwiftCode As String, ByVal RSPDate As Date, ByVal Status As String, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaUTFRSPOrderHstRow
            Dim rowaaUTFRSPOrderHstRow As aaUTFRSPOrderHstRow = CType(Me.NewRow,aaUTFRSPOrderHstRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, CapTrnID, UTFTrnID, qFundPortfolioCode, qUTFStockCode, RSPID, IMNo, RegPayAmt, PayCurr, qBankAccNo, SwiftCode, RSPDate, Status, Remarks, KeyInDate, KeyInBy}
            rowaaUTFRSPOrderHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaUTFRSPOrderHstRow)
            Return rowaaUTFRSPOrderHstRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the table's primary key, passing RSPID as the single key value;
        ''' returns Nothing when no row has that key, and the base lookup throws if the table has no
        ''' primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRSPID(ByVal RSPID As String) As aaUTFRSPOrderHstRow
            Return CType(Me.Rows.Find(New Object() {RSPID}),aaUTFRSPOrderHstRow)
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the cached fields to the columns the clone actually holds, so the
        ''' clone's column properties refer to its own columns and not to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaUTFRSPOrderHstDataTable = CType(MyBase.Clone,aaUTFRSPOrderHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new empty table of this same type, for
        ''' instance inside Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFRSPOrderHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; a name missing from Columns leaves that field Nothing
        ''' instead of throwing, so these names have to match the columns defined for the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnCapTrnID = MyBase.Columns("CapTrnID")
            Me.columnUTFTrnID = MyBase.Columns("UTFTrnID")
            Me.columnqFundPortfolioCode = MyBase.Columns("qFundPortfolioCode")
            Me.columnqUTFStockCode = MyBase.Columns("qUTFStockCode")
            Me.columnRSPID = MyBase.Columns("RSPID")
            Me.columnIMNo = MyBase.Columns("IMNo")
            Me.columnRegPayAmt = MyBase.Columns("RegPayAmt")
            Me.columnPayCurr = MyBase.Columns("PayCurr")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnSwiftCode = MyBase.Columns("SwiftCode")
            Me.columnRSPDate = MyBase.Columns("RSPDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
