' Defines strongly typed DataTables nested in the DsProGenBo DataSet: a six-column table
' (SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed) with typed row access,
' add and remove helpers and typed row events, followed by a second table that has three column
' fields. Column objects are created and constrained by InitClass during construction. InitVars
' binds the column fields again by name after deserialization or cloning, so the typed column
' properties must stay in step with the Columns collection. Base DataTable row notifications are
' passed on as typed events only when a handler is attached. GetTypedTableSchema supplies the XML
' schema for serialization and adds the DataSet schema to the set only if no byte-identical copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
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
            ''' The six column fields are filled by InitClass when the table is built from scratch,
            ''' and by InitVars when the columns already exist. The Column properties below return
            ''' them unchanged, so they are Nothing until one of those two methods has run.
            ''' </summary>
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnMtm As Global.System.Data.DataColumn
            
            Private columnTranProceed As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnSelectNetProceedSCMtm"
                ' BeginInit and EndInit put the table in initialization mode while InitClass adds
                ' the six columns and sets their constraints.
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
                ' Locales are compared by their culture names. For example, "en-US" on both sides
                ' leaves Locale unset, so it keeps following the DataSet.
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
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then binds the fields to the restored columns; without that step every
                ' Column property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Exposes the SCNetProceed column object so callers can use it for row
                    ' indexing, sorting or filter expressions without relying on the column name
                    ' string.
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
                    ' Returns the same number as Rows.Count. The Browsable(false) attribute hides
                    ' it from design-time property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Get
                    ' The cast always succeeds for rows this table creates, because
                    ' NewRowFromBuilder makes them typed rows. An index outside 0 to Count-1
                    ' throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides further down, each after the
            ''' matching base DataTable event.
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
                ' The row should come from NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow on this
                ' table. DataRowCollection.Add throws if the row already belongs to this table or
                ' to another table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal SCNetProceed As Decimal, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal ExchgRate As Double, ByVal Mtm As Double, ByVal TranProceed As Decimal) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' The array order must match the column order set by InitClass. For example,
                ' (100.5D, "USD", "EUR", 1.1, 2.0, 95D) puts 100.5 in SCNetProceed and 95 in
                ' TranProceed. A currency code longer than three characters fails the MaxLength
                ' check when it is assigned.
                Dim columnValuesArray() As Object = New Object() {SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed}
                rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                Return rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance from CreateInstance. InitVars
                ' then binds the clone's fields to the clone's own columns by name, so its typed
                ' properties do not refer to another table's columns.
                Dim cln As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base operations such as Clone use this to create an instance of this typed class
                ' instead of a plain DataTable.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by name returns Nothing for a name that is not in the collection. A
                ' column renamed in InitClass must therefore be renamed here too, or its field
                ' silently becomes Nothing.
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
                ' MappingType.Element makes each column serialize as a child element in XML. The
                ' order of the Columns.Add calls fixes the ItemArray order used by the Add
                ' function above.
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
                ' SCNetProceed and TranProceed reject DBNull. Both currency columns reject strings
                ' over three characters. ExchgRate and Mtm are read-only, so their values cannot
                ' be changed once a row is part of the table.
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnStockCurrency.MaxLength = 3
                Me.columnFundCurrency.MaxLength = 3
                Me.columnExchgRate.ReadOnly = true
                Me.columnMtm.ReadOnly = true
                Me.columnTranProceed.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                ' Returns a detached typed row with this table's schema. It becomes part of the
                ' table only after being passed to the Add method.
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row in this table is of the typed
                ' row class.
                Return New pLorvoVexPositionTrnSelectNetProceedSCMtmRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it builds typed row arrays.
                Return GetType(pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so generic RowChanged subscribers see the change
                ' before typed ones. Checking the event's backing field skips building the event
                ' arguments when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangedEvent) Is Nothing) Then
                    ' e.Action carries the DataRowAction through unchanged, for example Add for a
                    ' new row or Change for an edited one.
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged, but fires before the change is applied
                ' to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row has been marked deleted, with the typed row and the action
                ' passed on.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a row is marked deleted, following the same base-first,
                ' handler-check order.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
                ' Rows.Remove takes the row out of the collection at once, unlike marking it with
                ' Delete. The removal is therefore not kept as a pending deletion in the table's
                ' change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 together with Decimal.MaxValue as MaxOccurs lets the inline schema
                ' section appear any number of times, including not at all.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' element from the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the serialized table to the namespace of the DataSet that
                ' owns it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding, existing schemas with the same target namespace are compared with
                ' the DataSet schema. Each is serialized into a memory stream and checked byte by
                ' byte, and an identical one means the set already holds it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2, so each candidate schema is written into
                            ' the same stream from the start.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte comparison is
                            ' skipped. For example, 812 bytes against 790 bytes moves straight on
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' With lengths of 500 and 500, only a full pass leaves Position at
                                ' 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned without adding a duplicate schema.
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
                ' Reached when no schema in the set has this target namespace, or when none of
                ' them matches byte for byte. The set can then hold more than one schema for the
                ' same namespace.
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
            
            ''' <summary>
            ''' Holds the qFundCode column object, alongside TotCostFC and TotFaceValue.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnTotCostFC As Global.System.Data.DataColumn
            
            Private columnTotFaceValue As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before initialization so that InitClass runs on the
                ' correctly named table.
                Me.TableName = "pGetTrnTotFVCostByFundByDate"
                Me.BeginInit
                ' BeginInit and EndInit bracket InitClass in the same way as for the first table.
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
