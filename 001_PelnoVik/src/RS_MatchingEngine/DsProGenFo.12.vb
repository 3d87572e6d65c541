' Defines table classes nested inside the DsProGenFo DataSet: a schema-provider function for one
' table, a complete typed table of six columns, and the constructor of a ten-column table. In the
' complete table, a new instance builds its columns in InitClass. A cloned or deserialized
' instance instead looks its columns up by name in InitVars. The column properties return those
' fields. NewRowFromBuilder makes NewRow produce typed rows, which the casts in the row helpers,
' indexer and event overrides depend on. XML serialization calls GetTypedTableSchema through the
' XmlSchemaProvider attribute, and it adds the DataSet's schema to the caller's set unless its
' byte comparison finds a match already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClntPrd2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClntPrd2Row)
            
            ''' <summary>
            ''' Builds the complex type describing this table for XML serialization. The type has a
            ''' sequence of open wildcards and two fixed attributes. As a side effect, the function
            ''' registers the whole DataSet schema in xs when needed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenFo is created only so its Namespace and serializable schema can
                ' be read; it is not kept.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard admits any number of XML Schema elements, from zero up to
                ' unbounded, and validates them only laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element after the optional schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the DataSet's namespace ties the serialized
                ' table element to the DataSet it belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal is not derived from the class, so it must be edited by hand if the
                ' table class is renamed.
                attribute2.FixedValue = "SELDALIX_MstClntPrd2DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison only runs when xs already holds schemas for this target
                ' namespace; otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, giving the reference
                        ' bytes that every candidate schema is compared against.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate, so truncating it first keeps bytes
                            ' from the previous candidate from inflating its length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop only
                            ' runs when the lengths are equal. Both positions are rewound because
                            ' the Write calls left them at the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has an empty body, because ReadByte advances both
                                ' streams as the condition is tested. For example, with two 3-byte
                                ' streams that differ at the second byte, the loop stops with
                                ' s1.Position at 2, the check below fails, and the next candidate
                                ' is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is treated as
                                ' matching. The type is returned without adding the DataSet schema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the loop returned
                        ' early, finished, or threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The DataSet schema is added when no candidate matched, or when the namespace had
                ' no schemas at all. The caller's set is changed here, not just the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FENNODEX_AIMS_CorpActionDataTable
            Inherits TypedTableBase(Of FENNODEX_AIMS_CorpActionRow)
            
            ''' <summary>
            ''' Each field holds one column of the table. InitClass sets them on a new table,
            ''' InitVars re-reads them by name, and the Column properties return them.
            ''' </summary>
            Private columnTradeDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnTranPrice As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass runs. The BeginInit/EndInit pair brackets the
            ''' column setup so the table treats it as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_CorpAction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but builds no columns.
            ''' CaseSensitive, Locale and Namespace are overridden only when they differ from the
            ''' source's DataSet. Because those DataSet values are read, the source table must
            ''' belong to a DataSet, or a NullReferenceException follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, unlike the three
                ' conditional settings above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used on deserialization. The base constructor restores the columns, then InitVars
            ''' binds the fields to them; without that step the Column properties would return
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same number as Rows.Count. Browsable(false) keeps it out of design-time
            ''' property lists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast succeeds because rows come from NewRowFromBuilder. An index outside 0 to
            ''' Count minus 1 throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CorpActionRow
                Get
                    Return CType(Me.Rows(index),FENNODEX_AIMS_CorpActionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events are raised by the OnRow overrides below, after the base DataTable
            ''' handling has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanging As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanged As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleting As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleted As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow, because DataRowCollection.Add throws
            ''' for a row that belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_CorpActionRow(ByVal TradeDate As Date, ByVal qStockCode As String, ByVal PayDate As Date, ByVal UnitFaceValue As Decimal, ByVal qFundCode As String, ByVal TranPrice As Double) As FENNODEX_AIMS_CorpActionRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row holds.
                Dim rowFENNODEX_AIMS_CorpActionRow As FENNODEX_AIMS_CorpActionRow = CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
                ' Values are positional, so the argument order must stay the same as the column
                ' order. The rules set in InitClass, such as non-null columns and string lengths,
                ' apply to them once the row is set and added.
                Dim columnValuesArray() As Object = New Object() {TradeDate, qStockCode, PayDate, UnitFaceValue, qFundCode, TranPrice}
                rowFENNODEX_AIMS_CorpActionRow.ItemArray = columnValuesArray
                ' The row is returned already attached, so the caller can read it or change it
                ' further.
                Me.Rows.Add(rowFENNODEX_AIMS_CorpActionRow)
                Return rowFENNODEX_AIMS_CorpActionRow
            End Function
            
            ''' <summary>
            ''' The base Clone produces the copy through CreateInstance. InitVars then points the
            ''' fields at the clone's own columns, looked up by name, so its Column properties
            ''' return the clone's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FENNODEX_AIMS_CorpActionDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CorpActionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create new instances of this typed class, rather than a
            ''' plain DataTable, when it copies the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FENNODEX_AIMS_CorpActionDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name. If a name is absent, the DataColumnCollection string
            ''' indexer yields Nothing and the matching property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes ItemArray positions; reordering these Add calls shifts
                ' every value passed to AddFENNODEX_AIMS_CorpActionRow.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                ' Constraints are applied after all six columns exist. TradeDate, PayDate,
                ' UnitFaceValue, qFundCode and TranPrice must be non-null, while qStockCode may be
                ' null but holds at most 50 characters. A 16-character qFundCode exceeds its limit
                ' of 15.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnPayDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnTranPrice.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. It is not part of the table until it
            ''' is passed to AddFENNODEX_AIMS_CorpActionRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_CorpActionRow() As FENNODEX_AIMS_CorpActionRow
                Return CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow return FENNODEX_AIMS_CorpActionRow instances, which the casts in
                ' NewFENNODEX_AIMS_CorpActionRow, AddFENNODEX_AIMS_CorpActionRow and Item rely on.
                Return New FENNODEX_AIMS_CorpActionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, matching the type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FENNODEX_AIMS_CorpActionRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ''' the typed event. The typed event is raised only when it has handlers, and it carries
            ''' the row already cast together with the action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanged(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern for RowChanging. An exception from a handler here
            ''' propagates into the change that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanging(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed here is already deleted, so handlers cannot read its current column
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleted(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting is raised before the delete takes effect, so handlers can still read the
            ''' row's values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleting(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, rather than leaving a deleted row
            ''' behind for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works exactly like the schema provider of SELDALIX_MstClntPrd2DataTable; only the
            ''' fixed tableTypeName differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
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
                ' This must name this class, not the DataSet or the table name, because it is the
                ' type name that is written into the schema.
                attribute2.FixedValue = "FENNODEX_AIMS_CorpActionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte pair that differs or at the end
                                ' of s1, and the position check below decides whether the
                                ' candidate counts as a match.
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
                ' When no existing schema matched, the DataSet schema joins xs before the table
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            ''' <summary>
            ''' Ten DataColumn fields, from joint_client_code through updated_ip, each holding one
            ''' column of the SELDALIX_MstJointAcct table.
            ''' </summary>
            Private columnjoint_client_code As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnapprove_right As DataColumn
            
            Private columnpriority As DataColumn
            
            Private columncreated_by As DataColumn
            
            Private columncreated_at As DataColumn
            
            Private columncreated_ip As DataColumn
            
            Private columnupdated_by As DataColumn
            
            Private columnupdated_at As DataColumn
            
            Private columnupdated_ip As DataColumn
            
            ''' <summary>
            ''' Uses the same order as the other table: the name is set first, then InitClass runs
            ''' inside BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_MstJointAcct"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
