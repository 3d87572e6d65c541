' Defines two typed tables nested in the DsProGenBo dataset. sp_GetFinYearEndDataTable holds one
' read-only DateTime column, YearEnd. pLorvoVexSettlementMasterDetailSelectDataTable holds nine
' columns, none of which allow DBNull. Each table builds its columns in InitClass and keeps
' references to them in fields, which InitVars looks up again by name after deserialization or
' Clone. Rows are created as typed row objects through NewRowFromBuilder. Base row events are
' turned into typed events, but only when a handler is attached. GetTypedTableSchema supplies the
' XML schema for serialization and adds the dataset schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetFinYearEndDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetFinYearEndRow)
            
            ''' <summary>
            ''' Builds the table's only column. ReadOnly is set after the column is added, so a row
            ''' already in the table rejects later edits to YearEnd with a ReadOnlyException; the
            ''' value has to be in place when the row is added or filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes XML serialization write YearEnd as a child element,
                ' not an attribute; the Nothing argument means the column has no expression.
                Me.columnYearEnd = New System.Data.DataColumn("YearEnd", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYearEnd)
                Me.columnYearEnd.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFinYearEndRow() As sp_GetFinYearEndRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail;
                ' the row stays detached until it is added to Rows.
                Return CType(Me.NewRow,sp_GetFinYearEndRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' DataTable calls this for every row it creates, including rows made by NewRow and
                ' during fills; this is what makes every row in the table a sp_GetFinYearEndRow.
                Return New sp_GetFinYearEndRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use where it needs a typed array or row
                ' type, matching the class built in NewRowFromBuilder.
                Return GetType(sp_GetFinYearEndRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged listeners see the change before
                ' the typed event. The check against the backing delegate skips building the typed
                ' event args when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetFinYearEndRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowChanged(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed; an exception thrown by a handler here
                ' propagates out of the edit or add that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFinYearEndRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowChanging(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so handlers that read its
                ' current values get a DeletedRowInaccessibleException and must ask for
                ' DataRowVersion.Original instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFinYearEndRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowDeleted(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFinYearEndRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowDeleting(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no deletion is left for a later update to send; use the row's Delete
                ' method when that matters.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type the XML serializer uses for this table. The type
                ' contains an inline-schema slot and a diffgram slot, plus two fixed attributes
                ' naming the dataset namespace and the table class.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which leaves room for an inline schema; Lax processing validates them only when
                ' a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one diffgram element, since MinOccurs is 1
                ' and MaxOccurs keeps its default of 1; this slot carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A new DsProGenBo is created only to read its Namespace, so the fixed attribute
                ' always matches the dataset's namespace, not any instance the caller holds.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFinYearEndDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is built once here. It is compared against the set only when
                ' the set already holds schemas in the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. Each candidate schema in that
                        ' namespace is then written into s2, which is reused for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 drops the previous candidate's bytes. Without it, s2
                            ' would keep growing, its length would stop matching s1, and no
                            ' duplicate would ever be found.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most non-matching schemas without a
                            ' byte scan; only candidates of equal length are compared byte by
                            ' byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, and the loop stops at the end of
                                ' s1 or at the first unequal byte. For example, with lengths of 3
                                ' and a mismatch at the second byte, s1.Position ends at 2, not 3,
                                ' so the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in the set; returning here keeps a duplicate
                                ' out of xs.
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
                ' Reached when the namespace is absent or no candidate matched byte for byte. A
                ' schema that differs from one already in the set is still added, so xs can end up
                ' holding several schemas for this namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass when the table is constructed and reset by
            ''' InitVars after deserialization or Clone; the column properties return these fields
            ''' directly.
            ''' </summary>
            Private columnqSettleID As System.Data.DataColumn
            
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnSettleDate As System.Data.DataColumn
            
            ''' <summary>
            ''' SettleAmt is typed Decimal and does not allow DBNull, so every row needs an amount.
            ''' </summary>
            Private columnSettleAmt As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnSettleBankAcc As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass runs. BeginInit and EndInit wrap column
                ' creation so that initialization work on the table is deferred until every column
                ' exists.
                MyBase.New
                Me.TableName = "pLorvoVexSettlementMasterDetailSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' parent dataset, so values that match the dataset are left to follow the
                ' dataset's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, the culture name, which is enough to
                ' tell whether the table overrides the dataset's culture.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only binds the fields to them by name. Calling InitClass here would try to add
                ' columns with names that already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached column, or Nothing if neither InitClass nor InitVars has
                    ' run on this instance.
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows in the Deleted state that have not yet been
                    ' accepted. Browsable(false) hides the property from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementMasterDetailSelectRow
                Get
                    ' An index outside 0 to Count-1 throws from the DataRowCollection indexer; the
                    ' cast holds because every row comes from NewRowFromBuilder.
                    Return CType(Me.Rows(index),pLorvoVexSettlementMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised from the matching OnRow overrides with the row already cast
            ''' to the typed class. They fire only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowChanging As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowChanged As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowDeleting As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowDeleted As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
                ' The row must come from this table's NewRow and must not already be in a table;
                ' DataRowCollection.Add throws ArgumentException otherwise.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementMasterDetailSelectRow(ByVal qSettleID As String, ByVal qEventTrxID As String, ByVal SettleDate As Date, ByVal SettleAmt As Decimal, ByVal qFundCode As String, ByVal SettleBankAcc As String, ByVal qCPCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As pLorvoVexSettlementMasterDetailSelectRow
                ' The arguments are copied into ItemArray by position. A Nothing string leaves its
                ' column DBNull, which AllowDBNull=false rejects. A string longer than its
                ' MaxLength, for example a 16-character qFundCode against the limit of 15, is
                ' refused with an ArgumentException.
                Dim rowpLorvoVexSettlementMasterDetailSelectRow As pLorvoVexSettlementMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexSettlementMasterDetailSelectRow)
                Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate}
                rowpLorvoVexSettlementMasterDetailSelectRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementMasterDetailSelectRow)
                Return rowpLorvoVexSettlementMasterDetailSelectRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance. InitVars then binds the
                ' clone's fields to the clone's own columns by name, so its column properties
                ' refer to that table.
                Dim cln As pLorvoVexSettlementMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexSettlementMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and Copy use this factory, which makes copies instances of this
                ' typed class; without it the CType in Clone would fail.
                Return New pLorvoVexSettlementMasterDetailSelectDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a column by name returns Nothing instead of throwing when the name is
                ' absent, so a renamed or missing column shows up later as a Nothing property.
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column order set here decides the ItemArray order used by
                ' AddpLorvoVexSettlementMasterDetailSelectRow.
                Me.columnqSettleID = New System.Data.DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnSettleDate = New System.Data.DataColumn("SettleDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleAmt = New System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleBankAcc = New System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The constraints are applied after all nine columns exist. MaxLength only limits
                ' string columns, so qSettleID and qEventTrxID accept at most 19 characters.
                Me.columnqSettleID.AllowDBNull = false
                Me.columnqSettleID.MaxLength = 19
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementMasterDetailSelectRow() As pLorvoVexSettlementMasterDetailSelectRow
                ' Returns a detached row with every column DBNull; all nine columns must be filled
                ' before the row can be added, since none of them allows DBNull.
                Return CType(Me.NewRow,pLorvoVexSettlementMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base table for every new row, which is what lets the Item property
                ' and NewpLorvoVexSettlementMasterDetailSelectRow cast rows safely.
                Return New pLorvoVexSettlementMasterDetailSelectRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the same row class that NewRowFromBuilder constructs, so the base
                ' table's typed arrays and row checks agree with it.
                Return GetType(pLorvoVexSettlementMasterDetailSelectRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' As with the other table, plain RowChanged listeners run first, and the typed
                ' args are built only when a typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanged(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
