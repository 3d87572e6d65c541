' Defines table-level members of a typed DataSet: the row factory, event relays and XML schema
' hook for the LorvoVexFeeAccrualTrnHst table, and the full spWrapAccountForceSelling table with
' four columns keyed on qFundCode. In the public constructor, InitClass creates the columns and
' the primary-key constraint. After cloning or deserialization, InitVars instead rebinds the
' cached column fields to columns that already exist. Row changes pass through the base DataTable
' handlers first and are then re-raised as typed events. GetTypedTableSchema publishes the DataSet
' schema into a caller's schema set, skipping the add when an equal-length schema whose bytes
' compare equal is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
        
        ''' <summary>
        ''' Creates a detached row that is not in the table until it is added. The cast holds
        ''' because NewRow builds rows through NewRowFromBuilder below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualTrnHstRow() As LorvoVexFeeAccrualTrnHstRow
            Return CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for each row it creates, so every row in this table is the
        ''' typed row class that the casts elsewhere rely on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New LorvoVexFeeAccrualTrnHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, so row arrays the base allocates are of
        ''' that type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexFeeAccrualTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' ones. The typed event is raised only when someone has subscribed, which avoids building
        ''' event args for nobody.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanged(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. An exception thrown by a typed handler propagates
        ''' out of the call that changed the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanging(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers that read its current values
        ''' get a DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleted(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable, so handlers that need the row's values should
        ''' use this event rather than the Deleted one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleting(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted. No pending delete
        ''' is left for a later save, unlike calling Delete on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called by XML serialization to describe this table. It returns a complex type whose
        ''' particle is any number of XML Schema elements followed by exactly one diffgram element.
        ''' Two fixed attributes name the DataSet namespace and the table type. As a side effect, it
        ''' makes sure the whole DataSet schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing lets a validator check this content only where it knows a matching
            ' schema, and skip it otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so together with MinOccurs 1 exactly one diffgram
            ' element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualTrnHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is what ends up in xs. The table type built above only refers to
            ' it through the namespace attribute.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is serialized and
            ' compared with this one, so an equivalent schema is not added twice. When the
            ' namespace is absent, the comparison is skipped and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The buffer is cleared before each candidate, so bytes left from a
                        ' longer, earlier schema cannot pad a shorter one to a false length match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading
                        ' bytes. For example, 4210 bytes against 4198 moves straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. The loop stops at the first
                            ' unequal pair or when s1 is exhausted, and the body is empty because
                            ' the condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. The DataSet schema is
            ' added so the returned type's namespace attribute resolves in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spWrapAccountForceSellingDataTable
        Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
        
        ''' <summary>
        ''' The four column fields are set by InitClass on construction and by InitVars after clone
        ''' or deserialization. The typed properties and the row class read them, so they must not
        ''' be left Nothing.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnWrapFee As DataColumn
        
        Private columnSuccessFlag As DataColumn
        
        ''' <summary>
        ''' The table name is set first, then column creation is bracketed by BeginInit and EndInit,
        ''' so the table is in initialization mode while columns and the constraint are added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spWrapAccountForceSelling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns and does not
        ''' call InitVars, so the column fields stay Nothing until InitVars runs. The table passed
        ''' in must belong to a DataSet, because its DataSet properties are read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet. Otherwise this table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "en-GB" against "en-GB" leaves
            ' Locale unset, while "de-DE" against "en-GB" copies it.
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
        ''' The base constructor restores columns and rows from the stream. InitVars then rebinds
        ''' the column fields to those restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeColumn() As DataColumn
            Get
                Return Me.columnWrapFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuccessFlagColumn() As DataColumn
            Get
                Return Me.columnSuccessFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property browsers and simply forwards to Rows.Count, which is 0 for an empty
        ''' table.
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
        ''' Casts the indexed row to the typed class. An index outside 0 to Count minus 1 fails in
        ''' Rows, not here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spWrapAccountForceSellingRow
            Get
                Return CType(Me.Rows(index),spWrapAccountForceSellingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging with the typed row and action, before a change is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowChanging As spWrapAccountForceSellingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row change has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowChanged As spWrapAccountForceSellingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row being deleted can still be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowDeleting As spWrapAccountForceSellingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowDeleted As spWrapAccountForceSellingRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewspWrapAccountForceSellingRow. The row's column values must satisfy
        ''' the qFundCode constraints at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order must match the column order set in InitClass: qFundCode, FundCurrency,
        ''' WrapFee, SuccessFlag. Adding a second row with qFundCode "F1" violates the primary key
        ''' and throws, and a FundCurrency of four characters breaks its MaxLength of 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspWrapAccountForceSellingRow(ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal SuccessFlag As Integer) As spWrapAccountForceSellingRow
            Dim rowspWrapAccountForceSellingRow As spWrapAccountForceSellingRow = CType(Me.NewRow,spWrapAccountForceSellingRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundCurrency, WrapFee, SuccessFlag}
            rowspWrapAccountForceSellingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspWrapAccountForceSellingRow)
            Return rowspWrapAccountForceSellingRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass declares on qFundCode. For example,
        ''' FindByqFundCode("F1") returns that row, or Nothing when no row has that code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As spWrapAccountForceSellingRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}),spWrapAccountForceSellingRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema into a new instance made by CreateInstance. That copy's
        ''' column fields are still Nothing, so InitVars must run before the clone is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spWrapAccountForceSellingDataTable = CType(MyBase.Clone,spWrapAccountForceSellingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy use this to get the typed class rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spWrapAccountForceSellingDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up existing columns by name. A column missing from Columns leaves its field
        ''' Nothing, and typed access through that field then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnWrapFee = MyBase.Columns("WrapFee")
            Me.columnSuccessFlag = MyBase.Columns("SuccessFlag")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's position, which the ItemArray in
        ''' the value-based Add overload depends on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnSuccessFlag = New DataColumn("SuccessFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuccessFlag)
            ' Passing True makes this unique constraint the table's primary key, which
            ' FindByqFundCode requires.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
            ' With the key constraint, qFundCode must be present and distinct in every row.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            ' Text limits are checked when values are set: qFundCode is limited to 15 characters
            ' and FundCurrency to 3. WrapFee and SuccessFlag have no limits beyond their Decimal
            ' and Integer types.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. Set its qFundCode before passing it to
        ''' AddspWrapAccountForceSellingRow, since that column rejects nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspWrapAccountForceSellingRow() As spWrapAccountForceSellingRow
            Return CType(Me.NewRow,spWrapAccountForceSellingRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table for every new row, so each row here is a
        ''' spWrapAccountForceSellingRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spWrapAccountForceSellingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which class to use when it allocates row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spWrapAccountForceSellingRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed Changed event is raised only if it has
        ''' subscribers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spWrapAccountForceSellingRowChangedEvent) Is Nothing) Then
                RaiseEvent spWrapAccountForceSellingRowChanged(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before commit. A typed handler that throws stops the change from completing in the
        ''' caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spWrapAccountForceSellingRowChangingEvent) Is Nothing) Then
                RaiseEvent spWrapAccountForceSellingRowChanging(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers receive a row already marked Deleted, whose current values can no longer be
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spWrapAccountForceSellingRowDeletedEvent) Is Nothing) Then
                RaiseEvent spWrapAccountForceSellingRowDeleted(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers still see the row's values here, before it is marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spWrapAccountForceSellingRowDeletingEvent) Is Nothing) Then
                RaiseEvent spWrapAccountForceSellingRowDeleting(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no delete remains pending for
        ''' a later save.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
