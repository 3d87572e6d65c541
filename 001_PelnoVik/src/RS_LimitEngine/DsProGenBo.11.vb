' Describes two table types nested in the DsProGenBo dataset. The first is the
' pLorvoVexPositionTrnLookUp table, which publishes its XML schema type and registers the dataset
' schema in a schema set unless a byte-identical copy is already there. The second is a strongly
' typed table for pLorvoVexDailyTrialBalanceMstGetRetainProfit rows with six columns. A freshly
' built table creates its columns in InitClass. Deserialized and cloned tables instead rebind the
' cached column fields by name in InitVars, so the columns must exist before InitVars runs. Row
' change and delete notifications from the base table are forwarded as typed events carrying the
' typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnLookUpDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
            
            ''' <summary>
            ''' Describes the table as an open sequence: any number of elements from the XML Schema
            ''' namespace, then a diffgram element, plus fixed namespace and tableTypeName
            ''' attributes. As a side effect it makes sure xs holds the dataset schema that this
            ''' type depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is built here only to read its Namespace and its serializable
                ' schema; its tables and rows are not used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' effectively unbounded. Lax processing validates the content only where a
                ' matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard has MinOccurs 1 and keeps the default MaxOccurs, so
                ' exactly one diffgram element is expected after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value ties the type to the dataset's own namespace, so a
                ' reader can match the table back to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already has schemas for the same target
                ' namespace; otherwise control falls through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is written
                        ' into s2, which SetLength(0) empties first so bytes from an earlier
                        ' candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check skips the byte scan when the sizes differ; for
                            ' example, a 1200-byte s1 against a 1201-byte s2 moves straight on to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition does the work: it
                                ' reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A scan that ran to the end of s1 is treated as the schemas
                                ' matching. The type is then returned without adding dsSchema, so
                                ' xs does not receive it a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for that namespace or no candidate passed the
                ' comparison. Adding dsSchema lets xs resolve the elements the returned type
                ' refers to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            
            ''' <summary>
            ''' The cached column fields back the typed accessors. InitClass sets them on fresh
            ''' construction, and InitVars sets them after deserialization or Clone; until then they
            ''' are Nothing.
            ''' </summary>
            Private columnTBDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnDebitAmt As System.Data.DataColumn
            
            Private columnCreditAmt As System.Data.DataColumn
            
            Private columnTBType As System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and builds its columns between BeginInit and EndInit, so the column
            ''' setup is applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstGetRetainProfit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table without creating any columns, so the column
            ''' fields stay Nothing here. The source table must belong to a DataSet, because that
            ''' DataSet's properties are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value; otherwise this table keeps inheriting from whatever dataset
                ' it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized info. InitVars then
            ''' binds the cached fields to them; without it every column accessor would return
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field cached by InitClass or InitVars rather than looking the column up
            ''' by name on each call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBDate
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
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. It is hidden from property browsers by the Browsable(false)
            ''' attribute.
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
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
            ''' fails in the Rows collection before the cast runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised from the matching OnRow override, and only when at least
            ''' one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow; DataRowCollection.Add rejects a row that
            ''' already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a detached row and fills all six values at once through ItemArray, then adds
            ''' it. The array order must match the column order set in InitClass: TBDate, qFundCode,
            ''' qCurrencyCode, DebitAmt, CreditAmt, TBType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal TBType As String) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Dim rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                ' A value that breaks a column rule, such as a four-character qCurrencyCode
                ' against MaxLength 3, fails on assignment and the row is never added.
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, DebitAmt, CreditAmt, TBType}
                rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone produces the copy through CreateInstance. InitVars then points
                ' the copy's own fields at its columns, so the accessors do not return Nothing or
                ' the original table's columns.
                Dim cln As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Overriding CreateInstance is what makes Clone and Copy return this typed table
                ' instead of a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name; if a name is absent, the field is left Nothing
                ' instead of raising an error here.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnTBType = MyBase.Columns("TBType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The six columns are added in this fixed order, which the ItemArray in the
                ' value-taking Add overload depends on.
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDebitAmt = New System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnTBType = New System.Data.DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                ' TBDate, qFundCode and qCurrencyCode reject DBNull, so a row added without them
                ' fails. TBType keeps the default that allows nulls and is only length-limited.
                Me.columnTBDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' String limits: qFundCode holds at most 15 characters, while qCurrencyCode and
                ' TBType hold at most 3. A longer value is rejected when it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' DebitAmt and CreditAmt are read-only, so once a row is in the table, assigning
                ' either amount raises an error.
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
                Me.columnTBType.MaxLength = 3
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetRetainProfitRow() As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                ' Returns a detached typed row with this table's schema; it joins the table only
                ' when passed to Add.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' DataTable calls this factory for every new row, which is why the casts to the
                ' typed row elsewhere in the class succeed.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, so the base table can build row
                ' arrays of that type.
                Return GetType(pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event. The ...Event field is the hidden delegate behind the
                ' event and is Nothing while no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row passed to the typed event has already been marked Deleted, so its
                ' current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                ' Rows.Remove deletes the row and accepts the change at once, so the table keeps
                ' no Deleted version of the row to send in a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
