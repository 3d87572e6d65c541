' Defines two strongly typed tables nested inside the DsProGenBo DataSet: one holding
' sp_EodPriceCheckUTF results (qStockCode, EQTSource, PassFlag, Message) and one holding
' sp_ClientViewTrans rows with their column accessors. Each table keeps its DataColumn objects in
' fields, which InitClass fills when a table is built from scratch and InitVars re-binds by column
' name after cloning or deserialization, so both must use the same names. Rows come from NewRow,
' which reaches NewRowFromBuilder to produce the typed row class. DataTable row events pass
' through the OnRow* overrides, which re-raise them as typed events. GetTypedTableSchema publishes
' the table's XML schema and adds the DataSet schema to a schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodPriceCheckUTFDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckUTFRow)
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events; the OnRow* overrides below raise
            ''' each one after the base event, passing the row already cast to
            ''' sp_EodPriceCheckUTFRow together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowChanging As sp_EodPriceCheckUTFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowChanged As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires before the row is marked deleted and Deleted after, because these
            ''' follow DataTable's own OnRowDeleting and OnRowDeleted calls.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleting As sp_EodPriceCheckUTFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleted As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow or Newsp_EodPriceCheckUTFRow; Rows.Add
            ''' throws if the row belongs to another table or is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it so the caller can read it
            ''' back, for example after AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckUTFRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckUTFRow
                Dim rowsp_EodPriceCheckUTFRow As sp_EodPriceCheckUTFRow = CType(Me.NewRow,sp_EodPriceCheckUTFRow)
                ' The array order must match the column order built in InitClass (qStockCode,
                ' EQTSource, PassFlag, Message), because ItemArray assigns by position; swapping
                ' two arguments puts values into the wrong columns or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                ' Values are set while the row is still detached: PassFlag and Message are
                ' ReadOnly columns, which accept values before the row joins the table but throw
                ' ReadOnlyException once it has been added.
                rowsp_EodPriceCheckUTFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckUTFRow)
                Return rowsp_EodPriceCheckUTFRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance;
            ''' InitVars then looks the columns up by name in that clone so its column fields refer
            ''' to the clone's own DataColumn objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_EodPriceCheckUTFDataTable = CType(MyBase.Clone,sp_EodPriceCheckUTFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by DataTable when it needs an empty table of the same kind, as in Clone, so
            ''' copies come back as this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_EodPriceCheckUTFDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds the column fields to columns that already exist in the collection; a name
            ''' that does not match one created in InitClass leaves the field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' Creates and registers the four columns for a fresh table; their creation order fixes
            ''' the positional order that Addsp_EodPriceCheckUTFRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column types must match what callers pass: EQTSource is Int16 and PassFlag
                ' Int32, so the typed Add overload takes Short and Integer.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New DataColumn("EQTSource", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode rejects DBNull and, like Message with 130, rejects strings longer
                ' than its MaxLength of 50 when the value is assigned.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' ReadOnly columns can be filled only before a row is added, so PassFlag and
                ' Message are fixed from the moment a row enters the table.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' The returned row is detached; it shows up in Rows only after
            ''' Addsp_EodPriceCheckUTFRow or Rows.Add is called with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckUTFRow() As sp_EodPriceCheckUTFRow
                Return CType(Me.NewRow,sp_EodPriceCheckUTFRow)
            End Function
            
            ''' <summary>
            ''' This override is what makes NewRow return sp_EodPriceCheckUTFRow objects; the CType
            ''' casts in NewRow callers and in the event overrides depend on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodPriceCheckUTFRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class to create, keeping internal row allocation
            ''' consistent with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodPriceCheckUTFRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so the generic RowChanged event and DataSet bookkeeping
            ''' happen before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' sp_EodPriceCheckUTFRowChangedEvent is the backing delegate field Visual Basic
                ' creates for the event; checking it skips building the event argument when no
                ' handler is attached.
                If (Not (Me.sp_EodPriceCheckUTFRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowChanged(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before an add or edit is committed; an exception thrown by a handler
            ''' propagates out of the operation that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckUTFRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowChanging(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a deletion; e.Row is the deleted row, so handlers should not read its
            ''' current values, which are no longer available.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleted(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, while its values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleting(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of leaving it in the
            ''' Deleted state, so no pending delete stays in the table's change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table to XmlSerializer: a sequence that allows
            ''' any schema content plus one diffgram element, tagged with the DataSet namespace and
            ''' the table type name. It also makes sure the DataSet's own schema is in xs exactly
            ''' once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Zero or more elements from the XML Schema namespace, processed laxly, so inline
                ' schema content is optional and validated only where a definition exists.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' One element from the diffgram namespace; MinOccurs 1 with the default MaxOccurs
                ' of 1 means the data itself must appear exactly once.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed-value attributes let a reader tell which DataSet namespace and which table
                ' class the payload belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckUTFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a duplicate
                ' possible, so the comparison work is skipped otherwise.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate in xs is
                        ' written into s2 and compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first;
                            ' otherwise leftover bytes from a longer schema would spoil the length
                            ' test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; only same-sized serializations
                            ' go on to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte. For two 4-byte streams that differ in the third byte, the
                                ' loop exits with s1.Position at 3, not 4, so the candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed here even when the loop returns early from inside
                        ' the Try block.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the DataSet schema is added; a second call
                ' with the same set then finds it and returns before this point.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_ClientViewTransDataTable
            Inherits TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Builds a fresh table named sp_ClientViewTrans; the XmlSchemaProvider attribute on
            ''' the class directs XmlSerializer to a shared GetTypedTableSchema method for its
            ''' schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClientViewTrans"
                ' Column setup runs between BeginInit and EndInit so the table treats it as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows. The
            ''' table argument must belong to a DataSet, because its DataSet is read without a null
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source overrides its DataSet's value, so a
                ' value merely inherited from the DataSet stays inherited rather than being
                ' pinned.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names; as with CaseSensitive, only a
                ' locale that differs from the DataSet's is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The same rule applies to Namespace: only a table-specific namespace is set
                ' explicitly.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since neither is checked
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base rebuilds columns and rows from the serialized
            ''' data, and InitVars then binds the column fields to those rebuilt columns; without it
            ''' every column accessor would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the DataColumn bound by InitClass or InitVars, so callers
            ''' can index rows, build expressions or set column properties without looking columns
            ''' up by string name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CumUnitsColumn() As DataColumn
                Get
                    Return Me.columnCumUnits
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the column object itself, not a value; row values are read through the typed
            ''' row or through row(fTranRefPriceColumn).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fTranRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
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
            Public ReadOnly Property ReleaseControlColumn() As DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecalcTranColumn() As DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As DataColumn
                Get
                    Return Me.columnqVoucherID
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
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Adding a column requires its own field, an accessor like these, and matching entries
            ''' in InitClass and InitVars, or the new accessor returns Nothing after a clone or
            ''' deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
