' Defines two typed tables nested in the DsProGenBo dataset: one with a single read-only YearEnd
' date column, and one holding settlement records in nine required columns. Each table creates its
' columns in InitClass when constructed, and InitVars looks the column references up again by name
' after deserialization or Clone, so the typed fields stay bound to the columns the base table
' really holds. Typed helpers wrap the base NewRow and Rows collection. The row-event overrides
' run the base handler first and then re-raise the event with a typed row. GetTypedTableSchema
' builds the XML schema used when the first table is serialized alone, and adds the dataset schema
' to the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetFinYearEndDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearEndRow)
            
            ''' <summary>
            ''' Adds the single YearEnd column as a Date and marks it read-only, so DataRow rejects
            ''' later assignments to YearEnd on rows that already belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnYearEnd = New Global.System.Data.DataColumn("YearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYearEnd)
                Me.columnYearEnd.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFinYearEndRow() As sp_GetFinYearEndRow
                ' NewRow goes through NewRowFromBuilder, so this cast cannot fail; the returned
                ' row stays detached until it is passed to Rows.Add.
                Return CType(Me.NewRow,sp_GetFinYearEndRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this whenever it creates a row, which is why every row in
                ' Rows can be cast to sp_GetFinYearEndRow.
                Return New sp_GetFinYearEndRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to expect, and must agree with the type
                ' NewRowFromBuilder returns.
                Return GetType(sp_GetFinYearEndRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so untyped handlers
                ' always run before typed ones; the null check skips building event arguments when
                ' no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetFinYearEndRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowChanged(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' If an untyped RowChanging handler throws, the exception leaves this method
                ' before the typed event is raised and the change is cancelled.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFinYearEndRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowChanging(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: untyped Deleted handlers first, then the typed event
                ' carrying the same DataRowAction.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFinYearEndRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowDeleted(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here, in either the base or the typed event, stops the
                ' deletion before the row is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFinYearEndRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearEndRowDeleting(Me, New sp_GetFinYearEndRowChangeEvent(CType(e.Row,sp_GetFinYearEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
                ' Rows.Remove takes the row out of the collection completely, unlike the row's
                ' Delete, which leaves it in place with state Deleted for a later update to see.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any number of XML Schema elements
                ' followed by at least one DiffGram element, both validated laxly, plus two fixed
                ' attributes that name the dataset namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema; it holds no data from this table.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' MaxOccurs, so any count of schema elements is allowed, including zero.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 makes the DiffGram section required; MaxOccurs keeps its default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFinYearEndDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to xs only when no schema already stored under the
                ' same target namespace is byte-for-byte identical, so repeated calls do not put a
                ' second copy of it in the set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate is written
                        ' into s2, which is emptied with SetLength(0) before every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most candidates cheaply; only
                            ' streams of equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. Example:
                                ' two 500-byte streams that differ at the 200th byte leave
                                ' s1.Position at 200, short of 500, so that candidate does not
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning from inside the Try still runs the Finally block, so
                                ' both streams are closed on this path as well.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' when a Write call throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of its schemas matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
            
            ''' <summary>
            ''' Typed column references. InitClass sets them on construction, and InitVars sets them
            ''' after deserialization or Clone; the column properties below only return them.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the base table completes its
                ' deferred initialization only after all nine columns exist.
                MyBase.New
                Me.TableName = "pLorvoVexSettlementMasterDetailSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies name, prefix and capacity from the given table. CaseSensitive, Locale and
                ' Namespace are copied only where the table differs from its DataSet, so matching
                ' values keep following the dataset. The table must belong to a DataSet, because
                ' table.DataSet is read without a null check.
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal.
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
                ' The base constructor restores the columns from the serialized data, so only
                ' InitVars is needed to bind the typed fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not been
                    ' accepted yet.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementMasterDetailSelectRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows before the cast runs.
                    Return CType(Me.Rows(index),pLorvoVexSettlementMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event passes a pLorvoVexSettlementMasterDetailSelectRowChangeEvent that
            ''' carries the row already cast, together with the DataRowAction of the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowChanging As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowChanged As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowDeleting As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementMasterDetailSelectRowDeleted As pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
                ' The row must come from this table's NewRow or
                ' NewpLorvoVexSettlementMasterDetailSelectRow. A row that already belongs to a table
                ' cannot be added here.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementMasterDetailSelectRow(ByVal qSettleID As String, ByVal qEventTrxID As String, ByVal SettleDate As Date, ByVal SettleAmt As Decimal, ByVal qFundCode As String, ByVal SettleBankAcc As String, ByVal qCPCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As pLorvoVexSettlementMasterDetailSelectRow
                ' The array order must match the column order set in InitClass, because ItemArray
                ' assigns values by position.
                Dim rowpLorvoVexSettlementMasterDetailSelectRow As pLorvoVexSettlementMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexSettlementMasterDetailSelectRow)
                ' A Nothing string leaves that column at its default of DBNull, and because every
                ' column forbids DBNull, Rows.Add then throws. A qFundCode of 16 characters
                ' exceeds MaxLength 15 and throws already when ItemArray is assigned, so no row is
                ' added.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate}
                rowpLorvoVexSettlementMasterDetailSelectRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementMasterDetailSelectRow)
                Return rowpLorvoVexSettlementMasterDetailSelectRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies this table's
                ' schema into it, so InitVars must rebind the typed fields to the columns the
                ' clone really holds.
                Dim cln As pLorvoVexSettlementMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexSettlementMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table uses this when it clones or copies, so the result is this typed
                ' class and not a plain DataTable.
                Return New pLorvoVexSettlementMasterDetailSelectDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by name returns Nothing when no column has that name, so a renamed or
                ' missing column leaves its field and property as Nothing rather than throwing
                ' here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets their ItemArray positions, which
                ' the multi-argument Add overload relies on.
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleBankAcc = New Global.System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' None of the nine columns accepts DBNull. MaxLength is set only on the six string
                ' columns (19, 19, 15, 20, 20 and 20 characters), since it has no effect on the
                ' Date and Decimal columns.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementMasterDetailSelectRow() As pLorvoVexSettlementMasterDetailSelectRow
                ' The row comes back detached, with every column at DBNull; all nine must be set
                ' before Rows.Add, or the null constraints reject it.
                Return CType(Me.NewRow,pLorvoVexSettlementMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates comes from here, so casts to
                ' pLorvoVexSettlementMasterDetailSelectRow elsewhere in the class cannot fail.
                Return New pLorvoVexSettlementMasterDetailSelectRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must agree with NewRowFromBuilder, because the base table uses this type when it
                ' creates row arrays.
                Return GetType(pLorvoVexSettlementMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first; the typed event follows
                ' only when a handler is attached, and it carries the same row and action.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanged(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
