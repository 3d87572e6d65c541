' Defines typed ADO.NET table classes nested inside the DsProGenBo DataSet, each giving column
' accessors, typed rows and typed row events over a plain DataTable. Each table's columns are
' built once by InitClass in the public constructor, while cloning and deserialization instead
' rebind the cached column fields by name through InitVars, because the base class has already
' recreated the columns. Rows come from NewRowFromBuilder, so every row in the collection is the
' typed row class and the casts elsewhere hold. Base row notifications are re-raised as typed
' events. GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet
' schema to the caller's set only when no byte-identical copy is already present.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexPositionTrnCountTranByVoucherIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnCountTranByVoucherIDRow)
        
        ''' <summary>
        ''' Cached handle to the qTrnCode column, set by InitClass on a new table or by InitVars
        ''' after Clone or deserialization; it stays Nothing until one of those runs.
        ''' </summary>
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTranDesc As Global.System.Data.DataColumn
        
        Private columnTranCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, and BeginInit/EndInit keep the table in its
            ' initializing state while columns and their constraints are added; InitClass must run
            ' here because InitVars only looks up columns that already exist.
            Me.TableName = "pLorvoVexPositionTrnCountTranByVoucherID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's, so a table that
            ' matches its DataSet keeps inheriting the DataSet value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name rather than by reference, so two equal
            ' cultures count as the same.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table typed; an
                ' index outside 0 to Count-1 throws from the Rows collection.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base
        ''' notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanging As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanged As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
            ' The row must come from this table's NewRow and not already belong to a table,
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal qTrnCode As String, ByVal TranDesc As String, ByVal TranCount As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Dim rowpLorvoVexPositionTrnCountTranByVoucherIDRow As pLorvoVexPositionTrnCountTranByVoucherIDRow = CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
            ' Values are placed by position, in the column order set in InitClass; for example
            ' ("AB", "Desc", 5) fills qTrnCode, TranDesc and TranCount in that order.
            Dim columnValuesArray() As Object = New Object() {qTrnCode, TranDesc, TranCount}
            ' Assigning ItemArray checks each column, so a qTrnCode longer than 2 characters, such
            ' as "ABC", is rejected here.
            rowpLorvoVexPositionTrnCountTranByVoucherIDRow.ItemArray = columnValuesArray
            ' Adding enforces AllowDBNull, so a Nothing qTrnCode fails at this point and the row
            ' is not added.
            Me.Rows.Add(rowpLorvoVexPositionTrnCountTranByVoucherIDRow)
            Return rowpLorvoVexPositionTrnCountTranByVoucherIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance from CreateInstance but leaves the
            ' typed fields unset, so InitVars must rebind them or the column properties return
            ' Nothing.
            Dim cln As pLorvoVexPositionTrnCountTranByVoucherIDDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this type is what makes the base Clone and Copy produce a typed table
            ' instead of a plain DataTable.
            Return New pLorvoVexPositionTrnCountTranByVoucherIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so renaming a column in InitClass without changing it here
            ' leaves the field Nothing.
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTranDesc = MyBase.Columns("TranDesc")
            Me.columnTranCount = MyBase.Columns("TranCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's position, which the positional
            ' ItemArray in the Add overload depends on.
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTranDesc = New Global.System.Data.DataColumn("TranDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranDesc)
            Me.columnTranCount = New Global.System.Data.DataColumn("TranCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCount)
            ' qTrnCode is required and limited to 2 characters, and TranDesc is limited to 30;
            ' both limits are checked when a value is set.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTranDesc.MaxLength = 30
            ' TranCount is read-only, so changing it on a row already in the table throws.
            Me.columnTranCount.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnCountTranByVoucherIDRow() As pLorvoVexPositionTrnCountTranByVoucherIDRow
            ' The new row is detached and takes part in no count or event until it is passed to an
            ' Add method.
            Return CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow return the typed row, which the casts in
            ' NewpLorvoVexPositionTrnCountTranByVoucherIDRow and the Add overload rely on.
            Return New pLorvoVexPositionTrnCountTranByVoucherIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it creates typed row arrays, so it must match the
            ' class built in NewRowFromBuilder.
            Return GetType(pLorvoVexPositionTrnCountTranByVoucherIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged listeners see the change before
            ' the typed event fires.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building the event arguments when no
            ' typed handler is attached.
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanged(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so a typed handler that throws here
            ' cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanging(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's current values can no longer be read, only its original
            ' version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row's values can still be read, so handlers that need the
            ' data belong here rather than in Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
            ' Remove takes the row out of the collection without leaving a Deleted state behind,
            ' so no delete is recorded for a later update; calling Delete on the row instead keeps
            ' that change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Called through XmlSchemaProviderAttribute: it returns the complex type that
            ' describes this table and also makes sure the DataSet schema is in the caller's
            ' schema set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance gives the namespace and schema used below; no data is read
            ' from it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements from the XML Schema namespace, from
            ' zero up, so an inline schema may appear or not.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' carries the row data and its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let a reader match the content to this DataSet namespace and to
            ' this table class by name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionTrnCountTranByVoucherIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for the same target namespace is a duplicate
            ' possible, so only then are the bytes compared.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate so that an earlier, longer schema
                        ' leaves no trailing bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test; for example a 1200-byte candidate
                        ' against a 1180-byte dsSchema is skipped without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are compared pair by pair until one differs or s1 runs out;
                            ' ReadByte moves both positions forward, and the loop body is empty on
                            ' purpose.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and is not added again.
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
            ' Reached when no candidate matched byte for byte, or none shared the namespace, so
            ' two differing schemas with one namespace both end up in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        ''' <summary>
        ''' Each of these fields caches one column of this table and is returned by the matching
        ''' column property.
        ''' </summary>
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnfund_id As Global.System.Data.DataColumn
        
        Private columndividend_instruction As Global.System.Data.DataColumn
        
        Private columnpayment_mode_code As Global.System.Data.DataColumn
        
        Private columnportfolio_code As Global.System.Data.DataColumn
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnaverage_nav As Global.System.Data.DataColumn
        
        Private columnm_average_nav As Global.System.Data.DataColumn
        
        Private columntotal_inv_unit As Global.System.Data.DataColumn
        
        Private columntotal_inv_amount As Global.System.Data.DataColumn
        
        Private columnm_total_inv_amount As Global.System.Data.DataColumn
        
        Private columnfund_sub_acc As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        Private columnparcel_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' As in the first table, the name is set and the columns are built between BeginInit
            ' and EndInit.
            Me.TableName = "sp_SELDALIXGenerateTrnClientAvailableHolding"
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
            ' The columns come back from the serialized data, and InitVars rebinds the typed
            ' fields to them by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if the table was built by the Friend constructor and no column
                ' binding has happened yet.
                Return Me.columnclient_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dividend_instructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndividend_instruction
            End Get
        End Property
        
        
        
        
        
    End Class
    
End Class
End Namespace
