' Defines two strongly typed DataTables nested in the partial DsProGenBo DataSet. The first is
' complete: it has six columns, typed row access, add and remove helpers, typed change events, and
' an XML schema provider for serialization. The parameterless constructor builds the columns
' through InitClass. Deserialization and Clone instead rebind the cached column fields by name
' through InitVars. Rows come from the base NewRow, which calls NewRowFromBuilder, so every row in
' the table is the typed row class. The second table shows only its constructors, which follow the
' same pattern of naming the table and copying settings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports FendarenCommonLib

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            
            ''' <summary>
            ''' Cached column references used by the typed properties and row accessors. InitClass
            ''' fills them when a new table is built. InitVars fills them again after
            ''' deserialization or cloning, by looking each column up by name.
            ''' </summary>
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Bound to a String column whose MaxLength is 3. The same limit applies to
            ''' FundCurrency.
            ''' </summary>
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Bound to a Double column that InitClass marks ReadOnly, like Mtm below.
            ''' </summary>
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnMtm As Global.System.Data.DataColumn
            
            Private columnTranProceed As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns exist. InitClass runs between BeginInit
                ' and EndInit, so the table is in initialization mode while its columns and
                ' constraints are added.
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnSelectNetProceedSCMtm"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table, but not its columns or rows.
                ' The source table must belong to a DataSet, because table.DataSet is read without
                ' a null check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet. Values that match the DataSet are left for this table to
                ' inherit.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized stream. InitVars
                ' therefore only rebinds the fields. Calling InitClass here would try to add
                ' columns that already exist, and the DataTable would reject the duplicate names.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MtmColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMtm
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' Count can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Get
                    ' The cast always succeeds, because NewRowFromBuilder makes every row of this
                    ' table the typed row class. An index outside the range of Rows throws from
                    ' the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the On* overrides below, and only when a
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The row must come from this table's NewRow and must not already be attached. The
                ' DataRowCollection rejects rows from another table and rows added twice.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal SCNetProceed As Decimal, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal ExchgRate As Double, ByVal Mtm As Double, ByVal TranProceed As Decimal) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' The cast is valid because NewRow goes through NewRowFromBuilder.
                Dim rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' Values are assigned by position, so this order must match the column order in
                ' InitClass. For example, passing (250.75, "ABC", "DEF", 1.25, 0.5, 300) stores
                ' 250.75 in SCNetProceed at ordinal 0 and 300 in TranProceed at ordinal 5.
                Dim columnValuesArray() As Object = New Object() {SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed}
                ' ItemArray applies the column constraints. A currency string longer than three
                ' characters is rejected here, before the row joins the table.
                rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events with the Add action.
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                Return rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then points the clone's fields at its own columns, not at this table's.
                Dim cln As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this method, so they produce this typed class
                ' instead of a plain DataTable.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. If the table has no column of that name, the
                ' field is left as Nothing.
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnMtm = MyBase.Columns("Mtm")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that fixes their ordinals, which the ItemArray in
                ' the Add method depends on. MappingType.Element makes each column serialize as a
                ' child XML element of its row.
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnMtm = New Global.System.Data.DataColumn("Mtm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMtm)
                Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                ' SCNetProceed and TranProceed reject DBNull. Because the typed Add method takes
                ' Decimal parameters, it can never pass a null for them.
                Me.columnSCNetProceed.AllowDBNull = false
                ' Both currency columns accept at most three characters. A longer string is
                ' rejected when it is set.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnFundCurrency.MaxLength = 3
                ' ExchgRate and Mtm cannot be changed once a row is part of the table, so their
                ' values must be set before the row is added.
                Me.columnExchgRate.ReadOnly = true
                Me.columnMtm.ReadOnly = true
                Me.columnTranProceed.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' Returns a detached row with column defaults. The caller fills it and then passes
                ' it to the row-taking Add overload.
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this method for every new row, including rows built while
                ' loading or merging data. This is what keeps the typed casts elsewhere in the
                ' class valid.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised with the row cast to
                ' the typed class and the original action.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed. An exception thrown from a
                ' handler propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. Its values can then be read only through
                ' the Original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Relays the deleting notification in the same order as the other handlers: base
                ' first, then the typed event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' Remove detaches the row completely, rather than marking it Deleted. No pending
                ' deletion remains for later change tracking to pick up.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that the XmlSchemaProvider attribute refers to, for use
                ' when the table is serialized on its own.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace.
                ' MaxOccurs set to Decimal.MaxValue means there is no upper bound.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data. Lax processing validates it only if a matching
                ' schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes tie the serialized form to the DataSet's namespace and to this
                ' table's class name.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is used, not a schema for this table alone.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already has schemas for the target namespace, each one is compared
                ' byte for byte with this DataSet's schema. An identical one means the type is
                ' returned without adding the schema again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' One buffer is reused for every candidate, so it is cleared before
                            ' each candidate is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length rules a candidate out at once, without
                            ' comparing any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first byte that differs or at the end of s1. For
                                ' example, with two 4-byte streams that match throughout, the loop
                                ' ends with Position at 4, equal to Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full match reaches the end of s1. A mismatch stops
                                ' earlier, and the search moves on to the next schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for the namespace or none of the existing
                ' ones matches. In both cases this DataSet's schema is added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Uses the same build order as the first table: set the name, then create the
                ' columns inside BeginInit and EndInit.
                MyBase.New
                Me.TableName = "pGetTrnTotFVCostByFundByDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings as the first table's copy constructor does. Only values that
                ' differ from the owning DataSet are copied, so the source table must belong to a
                ' DataSet.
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
            
        End Class
        
    End Class
    
End Namespace
