' Defines two strongly typed DataTables nested in the DsProGenBo DataSet. The first holds
' end-of-day price check results with four columns: stock code, source, pass flag and message. The
' second holds client transaction rows and exposes each of its columns through a read-only
' property. For the first table, InitClass builds the columns, InitVars re-binds the column fields
' by name after cloning, and rows are added or removed through the base Rows collection. Its
' row-change overrides run the base handling first and then raise typed events.
' GetTypedTableSchema builds the XML schema type for the table and adds the DataSet schema to the
' caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckUTFDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckUTFRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base class has handled the change, and only when
            ''' at least one handler is attached; the event argument carries the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowChanging As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base notification has completed, so handlers see
            ''' the row with the change already applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowChanged As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleting As sp_EodPriceCheckUTFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after deletion; the row is then in the Deleted state and
            ''' reading its current values throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckUTFRowDeleted As sp_EodPriceCheckUTFRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckUTFRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckUTFRow
                Dim rowsp_EodPriceCheckUTFRow As sp_EodPriceCheckUTFRow = CType(Me.NewRow,sp_EodPriceCheckUTFRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                ' ItemArray is set while the row is still detached. PassFlag and Message are
                ' read-only columns, and a read-only column only rejects changes after its row is
                ' in a table, so setting the values before Rows.Add is what lets them be filled at
                ' all.
                rowsp_EodPriceCheckUTFRow.ItemArray = columnValuesArray
                ' Constraints are checked here: a missing stock code breaks the non-null rule on
                ' qStockCode. Strings longer than the column limits (50 for the stock code, 130
                ' for the message) are already rejected when ItemArray is assigned.
                Me.Rows.Add(rowsp_EodPriceCheckUTFRow)
                Return rowsp_EodPriceCheckUTFRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema into it. The typed column fields must then be re-read from the clone's
                ' own Columns collection, or they would not refer to the clone's columns.
                Dim cln As sp_EodPriceCheckUTFDataTable = CType(MyBase.Clone,sp_EodPriceCheckUTFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a fresh table of the same kind, for
                ' example from Clone. This is what makes the cast to sp_EodPriceCheckUTFDataTable
                ' in Clone succeed.
                Return New sp_EodPriceCheckUTFDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' The stock code is the only column that rejects null, so it is the one value
                ' every added row must supply.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength of 50 makes the column reject longer strings with an exception when a
                ' value is assigned, instead of truncating them.
                Me.columnqStockCode.MaxLength = 50
                ' PassFlag and Message become unchangeable once a row has been added to the table,
                ' so they can only be filled on a detached row, as the Add overload does.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                ' Message strings longer than 130 characters are rejected on assignment in the
                ' same way as the stock code.
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckUTFRow() As sp_EodPriceCheckUTFRow
                Return CType(Me.NewRow,sp_EodPriceCheckUTFRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodPriceCheckUTFRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodPriceCheckUTFRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged subscribers are notified before
                ' the typed event below fires.
                MyBase.OnRowChanged(e)
                ' Testing the hidden event delegate skips creating the typed event argument when
                ' nobody is listening.
                If (Not (Me.sp_EodPriceCheckUTFRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowChanged(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for the changing notification: base first, then the typed event
                ' only when it has a handler.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckUTFRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowChanging(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base deleted notification runs before the typed one, keeping the order the
                ' same as for changes.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleted(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting notifications reach the typed handlers only after the base class has
                ' raised its own RowDeleting.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckUTFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckUTFRowDeleting(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row,sp_EodPriceCheckUTFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
                ' DataRowCollection.Remove deletes the row and accepts that deletion at once. The
                ' row leaves the table entirely, and no Deleted row is left behind for a later
                ' database update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so the
                ' schema element may repeat without limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once, unlike the optional schema
                ' elements before it.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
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
                ' Comparison only happens when the set already holds some schema with the same
                ' target namespace. Otherwise control falls through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate in the set is
                        ' then written into s2 and compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resetting s2's length lets one stream be reused for every candidate
                            ' without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            ' For example, a 4000-byte DataSet schema is only compared byte by
                            ' byte with candidates that are also 4000 bytes long.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams, and the loop stops at the first
                                ' differing byte. If bytes first differ at offset 120, s1 stops at
                                ' position 121, so the check below fails and the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaches its end only when every byte matched. The schema is
                                ' then already in the set, and the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace, or when none of those that
                ' do is byte-identical; the DataSet schema is then added to the set.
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
            Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Public constructor for a new, empty table: it sets the table name, then builds the
            ''' columns. InitClass runs between BeginInit and EndInit, so column setup is treated as
            ''' one initialization that is completed at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClientViewTrans"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table is left to take them from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString form, so two culture objects with
                ' the same name count as equal and nothing is copied.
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
            ''' Each column property below returns its stored column field directly, without any
            ''' lookup by name. Code using these properties gets exactly the column object the field
            ''' holds, or Nothing if the field was never assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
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
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CumUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCumUnits
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other getters, this one has no setter: the column object is fixed by
            ''' whatever initialization assigned the field, and callers cannot replace it through
            ''' this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fTranRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            ''' <summary>
            ''' These properties return DataColumn objects, not values. Reading a value still
            ''' requires a row, for example by indexing a row with the column returned here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Because the getters return fields rather than looking columns up, changing a
            ''' column's name string has no effect on them. A column object that is replaced without
            ''' updating its field would leave the property returning the old column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
