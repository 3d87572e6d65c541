' Defines two typed tables nested in the DsProUTFFo dataset, each giving strongly typed rows,
' row-event forwarding and construction helpers over a plain DataTable. The first table builds a
' fixed set of required columns with length limits and a unique key on qDistTrnID, and supplies an
' XML schema provider that registers the dataset's schema in an XmlSchemaSet unless an identical
' copy is already there. The second table defines no columns and offers only construction,
' counting, indexing, row adding and cloning. Construction runs InitClass between BeginInit and
' EndInit, while Clone and deserialization rely on InitVars to rebind column fields afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class tmpUTFDailyIncomeDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of tmpUTFDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' Builds every column, then applies the key and limits. The order of the Columns.Add
            ''' calls fixes each column's ordinal, so ItemArray positions for this table follow this
            ''' sequence; reordering the adds changes those positions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The third argument is the expression, left as Nothing so each value is stored,
                ' not computed; MappingType.Element makes the column write as a child element, not
                ' an attribute, when the table is serialized to XML.
                Me.columnqDistTrnID = New Global.System.Data.DataColumn("qDistTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDistTrnID)
                Me.columnqFIDEventID = New Global.System.Data.DataColumn("qFIDEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFIDEventID)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' ExDate holds a Date, so assigning a string that cannot convert to Date fails
                ' instead of being stored as text.
                Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The amount columns from Units through NetDistAmount use Decimal, which keeps
                ' exact base-10 values such as 0.1 rather than the binary approximations a Double
                ' would give.
                Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTotalDistribution = New Global.System.Data.DataColumn("TotalDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnDividendEqualization = New Global.System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New Global.System.Data.DataColumn("LocalTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New Global.System.Data.DataColumn("ForeignTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New Global.System.Data.DataColumn("NonAllowableExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New Global.System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnWTHTaxAmt = New Global.System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnNetDistAmount = New Global.System.Data.DataColumn("NetDistAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnDistMethod = New Global.System.Data.DataColumn("DistMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                Me.columnqTrnEventTrxID = New Global.System.Data.DataColumn("qTrnEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnEventTrxID)
                Me.columnqUTFEventID = New Global.System.Data.DataColumn("qUTFEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFEventID)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing true for isPrimaryKey makes qDistTrnID the table's PrimaryKey. Rows.Find
                ' then looks rows up by it, and adding a second row with an ID already present
                ' raises ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDistTrnID}, true))
                ' These two lines restate what the primary-key constraint above already enforces,
                ' so the column carries both settings on its own.
                Me.columnqDistTrnID.AllowDBNull = false
                Me.columnqDistTrnID.Unique = true
                ' MaxLength is checked when a value is assigned: a 21-character qDistTrnID is
                ' rejected with an exception, while 20 characters are accepted.
                Me.columnqDistTrnID.MaxLength = 20
                Me.columnqFIDEventID.AllowDBNull = false
                Me.columnqFIDEventID.MaxLength = 20
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                ' Date and Decimal columns get no MaxLength because that limit only applies to
                ' string columns.
                Me.columnExDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' No DefaultValue is set on any column, so a row from NewRow starts with DBNull
                ' everywhere. Every one of these non-null columns must be assigned before the row
                ' is added, or Rows.Add throws NoNullAllowedException.
                Me.columnUnits.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnDistMethod.AllowDBNull = false
                ' DistMethod takes at most one character and Status (below) at most two, so longer
                ' values are rejected when assigned.
                Me.columnDistMethod.MaxLength = 1
                Me.columnqTrnEventTrxID.AllowDBNull = false
                Me.columnqTrnEventTrxID.MaxLength = 20
                Me.columnqUTFEventID.AllowDBNull = false
                Me.columnqUTFEventID.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                ' Remarks cannot be DBNull, so a row with nothing to remark must still store a
                ' string value; 1000 characters is the upper limit.
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 1000
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's columns but is not yet in Rows.
            ''' The caller fills it and then adds it. The cast holds because NewRow builds rows
            ''' through NewRowFromBuilder below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewtmpUTFDailyIncomeDistTrnRow() As tmpUTFDailyIncomeDistTrnRow
                Return CType(Me.NewRow,tmpUTFDailyIncomeDistTrnRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, including NewRow and rows made
            ''' during loading or merging. That is why each row in this table is the typed row
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New tmpUTFDailyIncomeDistTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class to use when it allocates row arrays, so arrays
            ''' it returns hold the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(tmpUTFDailyIncomeDistTrnRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first and raises the untyped RowChanged event. The typed event
            ''' fires afterwards, and only when a handler is attached; the check against the event's
            ''' backing delegate avoids building event arguments when nobody listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowChanged(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. Typed handlers see the row and action after the
            ''' untyped RowChanging subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowChanging(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after deletion. A row marked Deleted has no current version, so reading its
            ''' fields in a handler throws DeletedRowInaccessibleException unless the Original
            ''' version is requested.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowDeleted(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before deletion, while the row's current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.tmpUTFDailyIncomeDistTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent tmpUTFDailyIncomeDistTrnRowDeleting(Me, New tmpUTFDailyIncomeDistTrnRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row entirely instead of marking it Deleted. No deletion is
            ''' recorded for a later save, unlike calling Delete on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovetmpUTFDailyIncomeDistTrnRow(ByVal row As tmpUTFDailyIncomeDistTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization. It returns a complex type made of two element
            ''' wildcards and two fixed attributes, and makes sure the dataset's own schema is
            ''' present in xs. If a byte-identical schema is already registered for the dataset's
            ''' target namespace, nothing is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and serializable
                ' schema; it holds no rows.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace
                ' with lax validation, leaving room for an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one diffgram element. MaxOccurs keeps its default
                ' of one, and this element carries the table's data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed attributes record the dataset namespace and the table type name, so a
                ' reader of the schema can tell which typed table it describes.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "tmpUTFDailyIncomeDistTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's full schema is what must end up in xs; the returned complex type
                ' only describes this table.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared in serialized form because XmlSchema objects have no value
                ' equality. The check only runs when xs already holds some schema for that target
                ' namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema written once; s2 is reused for each candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate, so each comparison sees
                            ' only the current schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot match, so the byte
                            ' loop only runs for equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while bytes agree. With two
                                ' 10-byte streams that first differ at the 4th byte, the loop
                                ' stops with s1.Position at 4, so the test below fails and the
                                ' next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A position at the end of s1 counts as a match, and the existing
                                ' registration is kept by returning early without adding the
                                ' schema again.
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
                ' Reached when xs had nothing for the namespace or no candidate matched byte for
                ' byte; the dataset schema is then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenDailyIncomeDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' The table name is set before initialization. InitClass runs between BeginInit and
            ''' EndInit so setup is treated as one batch; here InitClass adds no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenDailyIncomeDistTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, prefix and capacity from another table, but not its columns or rows.
            ''' table.DataSet is read directly, so the source table must belong to a dataset or a
            ''' NullReferenceException follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise they stay unset and follow whatever dataset this
                ' table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two cultures with the same name count
                ' as equal.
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
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' rebinds column fields; this table has none to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property lists; the value is Rows.Count.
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
            ''' The index goes straight to Rows, so a value outside 0 to Count-1 throws
            ''' IndexOutOfRangeException before the cast runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenDailyIncomeDistTrnRow
                Get
                    Return CType(Me.Rows(index),spGenDailyIncomeDistTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below carry the typed row. The OnRowChanged and OnRowChanging
            ''' overrides raise the Changing and Changed events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowChanging As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowChanged As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowDeleting As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenDailyIncomeDistTrnRowDeleted As spGenDailyIncomeDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow. A row already in a table, or created by
            ''' another table, is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenDailyIncomeDistTrnRow(ByVal row As spGenDailyIncomeDistTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The table has no columns, so the value array is empty and assigning it sets nothing.
            ''' The row is added and returned in its default state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                Dim rowspGenDailyIncomeDistTrnRow As spGenDailyIncomeDistTrnRow = CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowspGenDailyIncomeDistTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenDailyIncomeDistTrnRow)
                Return rowspGenDailyIncomeDistTrnRow
            End Function
            
            ''' <summary>
            ''' Base Clone copies the schema through CreateInstance but no rows. InitVars then
            ''' rebinds column fields on the copy, and the cast holds because CreateInstance returns
            ''' this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spGenDailyIncomeDistTrnDataTable = CType(MyBase.Clone,spGenDailyIncomeDistTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class uses this override when it clones or copies, so the copies are this
            ''' typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGenDailyIncomeDistTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table holds no column fields to look up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so New adds no columns and the table's schema starts empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; it joins the table only through
            ''' AddspGenDailyIncomeDistTrnRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenDailyIncomeDistTrnRow() As spGenDailyIncomeDistTrnRow
                Return CType(Me.NewRow,spGenDailyIncomeDistTrnRow)
            End Function
            
            ''' <summary>
            ''' Ensures each row this table creates is the typed row class, which keeps the casts in
            ''' NewRow callers and the indexer valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGenDailyIncomeDistTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Names the typed row class the base uses when it allocates row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGenDailyIncomeDistTrnRow)
            End Function
            
            ''' <summary>
            ''' The untyped RowChanged event fires in the base call first; the typed event follows
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowChanged(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. Typed Changing handlers run after the untyped
            ''' RowChanging subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowChanging(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
