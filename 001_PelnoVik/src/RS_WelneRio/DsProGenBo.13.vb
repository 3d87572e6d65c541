' Defines two strongly typed tables inside the DsProGenBo DataSet: one keyed by a unique qFundCode
' that holds a LastTB date, and one holding qFundCode, SettleGL and a decimal TotAdjustment. Rows
' are created through NewRow, which the base class routes to NewRowFromBuilder so each row is the
' matching typed row class, then filled positionally through ItemArray and added to Rows. The
' private column fields are shared state: InitClass creates them for a fresh table, and InitVars
' rebinds them by name after Clone or deserialization. GetTypedTableSchema supplies the XML schema
' for serialization and registers the DataSet schema in the caller's schema set at most once per
' identical content.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
        
        ''' <summary>
        ''' Adds a row the caller already built, usually from
        ''' NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow; Rows.Add rejects a null or
        ''' duplicate qFundCode under the constraints set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal qFundCode As String, ByVal LastTB As Date) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            ' The cast holds because NewRow obtains its row from the NewRowFromBuilder override
            ' below.
            Dim rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            ' Values are positional and must follow the column order created in InitClass:
            ' qFundCode first, then LastTB.
            Dim columnValuesArray() As Object = New Object() {qFundCode, LastTB}
            rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.ItemArray = columnValuesArray
            ' Adding runs OnRowChanging and OnRowChanged, so the typed events fire before the row
            ' is returned; a duplicate fund code makes the add throw instead.
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            Return rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which InitClass makes the single qFundCode column,
        ''' so the key array has one element; for example, FindByqFundCode("F1") returns that row,
        ''' or Nothing when no row has "F1".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone rebuilds the columns, so the private column fields must be rebound
            ' with InitVars or the typed column properties would point at columns that are no
            ' longer in the table.
            Dim cln As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a fresh instance, for example during Clone,
            ' so the copy keeps this typed class instead of a plain DataTable.
            Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnLastTB = MyBase.Columns("LastTB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnLastTB = New DataColumn("LastTB", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTB)
            ' The final True makes this constraint the primary key, which is what FindByqFundCode
            ' relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
            ' Together with the unique setting, every row must carry a distinct, non-null fund
            ' code.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            ' Setting a string longer than 15 characters on this column throws.
            Me.columnqFundCode.MaxLength = 15
            ' Read-only, so changing LastTB on an existing row raises ReadOnlyException.
            Me.columnLastTB.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            ' Returns a detached row; qFundCode must be set before the row is added, or the
            ' non-null rule rejects it.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, which is why every row in this table is the typed row
            ' class.
            Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table produces.
            Return GetType(pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the row cast to the
            ' typed row class and the same action value.
            MyBase.OnRowChanged(e)
            RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so a handler that throws here stops the
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the delete, when the row's state is Deleted.
            MyBase.OnRowDeleted(e)
            RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete takes effect.
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            ' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ' Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Lets the content hold any number of elements from the XML Schema namespace,
            ' validated laxly, so the inline schema can travel with the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires one element from the diffgram namespace, the format the DataSet uses to
            ' write row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values carry the DataSet namespace and the table class name, so the
            ' reader can find the right table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Avoids adding a second copy of the same schema: it is added only when no schema in
            ' the set under that target namespace has byte-identical serialized content.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate schema is written into an empty buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first; streams of different length cannot match, so
                        ' the byte loop is skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first differing byte;
                            ' for two 400-byte streams that differ at byte 10, the loop ends with
                            ' s1.Position at 10, not 400.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and any exception, so both memory streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in the set has the target namespace, or when none matched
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
    Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
        Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass in the public constructor and rebound by InitVars
        ''' after Clone or deserialization; the typed properties return them.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnSettleGL As DataColumn
        
        Private columnTotAdjustment As DataColumn
        
        ''' <summary>
        ''' Creates an empty table with its fixed name and full column definitions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexSettlementTrnSelectTotRoundingAdj"
            ' BeginInit and EndInit wrap InitClass, so the table's initialization completes only
            ' after all columns are defined.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' parent DataSet; otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name, not by object identity.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGLColumn() As DataColumn
            Get
                Return Me.columnSettleGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotAdjustmentColumn() As DataColumn
            Get
                Return Me.columnTotAdjustment
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            Get
                ' Casts the row at the given position; an index outside 0 to Count minus 1 throws.
                Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events; their handlers receive the row as
        ''' pLorvoVexSettlementTrnSelectTotRoundingAdjRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal qFundCode As String, ByVal SettleGL As String, ByVal TotAdjustment As Decimal) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            Dim rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, SettleGL, TotAdjustment}
            rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            Return rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' InitVars rebinds the column fields to the clone's rebuilt columns, as in the first
            ' table's Clone.
            Dim cln As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone produce this typed class.
            Return New pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Name lookups return Nothing for a missing column, leaving that field unset.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnSettleGL = MyBase.Columns("SettleGL")
            Me.columnTotAdjustment = MyBase.Columns("TotAdjustment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column creation order sets the ordinals used by the ItemArray in the Add overload.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSettleGL = New DataColumn("SettleGL", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGL)
            Me.columnTotAdjustment = New DataColumn("TotAdjustment", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotAdjustment)
            ' Fund code and ledger value are both required; strings longer than 15 and 30
            ' characters are rejected on set.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnSettleGL.AllowDBNull = false
            Me.columnSettleGL.MaxLength = 30
            ' TotAdjustment is read-only, so changing it on an existing row raises
            ' ReadOnlyException.
            Me.columnTotAdjustment.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexSettlementTrnSelectTotRoundingAdjRow() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            ' Returns a detached typed row; qFundCode and SettleGL must be set before it is added.
            Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
        End Function
        
    End Class
    
End Class
End Namespace
