' Defines strongly typed DataTable classes nested inside the DsProGenBo DataSet, each table
' holding decimal total columns. A caller adds rows either as a typed row already built by the
' table or by passing the column values in column order, which are written through ItemArray and
' then appended to Rows. The column fields are created by InitClass when a table is built from
' scratch. They are looked up again by name through InitVars whenever a table is cloned or
' deserialized, so the typed column properties always point at the table's own Columns collection.
' Row change and delete notifications from the base DataTable are raised again as typed events
' that carry the cast row and its action.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MelbeVel
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
        Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base handling, and only when at least one handler is
        ''' attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleted As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller already built; it should come from
        ''' NewpLorvoVexSettlementTrnSelectSumGainsRow on this same table, since Rows.Add rejects a
        ''' row that belongs to another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, and returns the attached row so the caller
        ''' can keep working with it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal TotFXGainsAmt As Decimal) As pLorvoVexSettlementTrnSelectSumGainsRow
            ' NewRow goes through the NewRowFromBuilder override, so the plain DataRow it returns
            ' is really the typed row and the CType cannot fail.
            Dim rowpLorvoVexSettlementTrnSelectSumGainsRow As pLorvoVexSettlementTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
            ' Array positions map to column ordinals, so this single element lands in
            ' TotFXGainsAmt; for example, passing 125.50 gives a row whose first column is 125.50.
            Dim columnValuesArray() As Object = New Object() {TotFXGainsAmt}
            ' The value is set while the row is still detached, so the one Rows.Add that follows
            ' raises the change events with the final value already in place.
            rowpLorvoVexSettlementTrnSelectSumGainsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexSettlementTrnSelectSumGainsRow)
            Return rowpLorvoVexSettlementTrnSelectSumGainsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds its copy through CreateInstance, so the result is this typed
            ' class, but its columns are new objects. InitVars must rebind the column field, or
            ' the typed accessors on the clone would keep pointing at nothing.
            Dim cln As pLorvoVexSettlementTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectSumGainsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base DataTable operations such as Clone create this typed class instead of a
            ' plain DataTable.
            Return New pLorvoVexSettlementTrnSelectSumGainsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up the column by name only, so it works for any table whose schema already has
            ' a column called TotFXGainsAmt; if that column is missing, the field becomes Nothing.
            Me.columnTotFXGainsAmt = MyBase.Columns("TotFXGainsAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A Decimal element column with no expression, so when written as XML it appears as a
            ' child element rather than an attribute.
            Me.columnTotFXGainsAmt = New DataColumn("TotFXGainsAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFXGainsAmt)
            ' Read-only means an attached row cannot change this total through ordinary edits; the
            ' value is meant to come in when the row is created or loaded.
            Me.columnTotFXGainsAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexSettlementTrnSelectSumGainsRow() As pLorvoVexSettlementTrnSelectSumGainsRow
            ' The returned row is detached and is not counted in Rows until it is passed to
            ' AddpLorvoVexSettlementTrnSelectSumGainsRow.
            Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this for every row it creates, which is what makes all the
            ' typed casts in this class valid.
            Return New pLorvoVexSettlementTrnSelectSumGainsRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table produces, so it matches
            ' NewRowFromBuilder.
            Return GetType(pLorvoVexSettlementTrnSelectSumGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first; after that the typed event is raised only when its
            ' hidden backing delegate, the field Visual Basic creates with the event name plus
            ' Event, is not Nothing.
            MyBase.OnRowChanged(e)
            ' Checking the backing delegate avoids building event arguments when nobody is
            ' listening.
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanged(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but raised before the change is applied, so handlers
            ' see the row as the change begins.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanging(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after the deletion; the row passed on is in the Deleted state, so reading its
            ' current values can throw.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleted(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleting(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no pending delete is left behind for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized through XmlSerializer.
        ''' It also makes sure the whole DsProGenBo schema is in the caller's schema set exactly
        ''' once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo instance is used only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows any number of elements from the XML Schema namespace, from zero up to
            ' unbounded; Lax means they are validated only when a matching declaration is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the diffgram namespace, which is where DataSet
            ' XML puts the row data.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, recording the dataset namespace and the table
            ' type name on the serialized type.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettlementTrnSelectSumGainsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs below unless a schema that is byte for byte the
            ' same is already registered under its target namespace.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate with the same
                    ' namespace is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that bytes from the previous candidate cannot affect the
                        ' length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal length get the byte comparison, because a
                        ' different length already proves the schemas differ.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Moves both streams forward together while the bytes match. It stops
                            ' at the end of s1 or just after the first mismatch; the loop body is
                            ' empty because ReadByte does the advancing.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position only equals Length when every byte matched. With two
                            ' 500-byte schemas that match fully, Position reaches 500 and the
                            ' method returns without adding a duplicate; a mismatch at byte 10
                            ' leaves Position at 11, so the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the Return inside the loop
                    ' leaves early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched, so the dataset
            ' schema is added once here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnSelectSumGainsDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectSumGainsRow)
        
        ''' <summary>
        ''' The fields for the six total columns are read by the matching Column properties, and
        ''' InitVars refreshes them after a clone or deserialization.
        ''' </summary>
        Private columnTotTranProceed As DataColumn
        
        Private columnTotTranIncome As DataColumn
        
        Private columnTotTranGains As DataColumn
        
        Private columnTotExpenses As DataColumn
        
        Private columnTotTranFxGnL As DataColumn
        
        Private columnTotTranAmortAccre As DataColumn
        
        ''' <summary>
        ''' Builds an empty table with a fixed name. BeginInit and EndInit wrap InitClass so the
        ''' column setup is treated as one initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnSelectSumGains"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are set only when they differ from the owning
        ''' DataSet, so in the usual case they are still taken from the DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings, so two CultureInfo objects for the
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and rows from the serialized data; InitVars
            ' then binds the typed column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column properties return Nothing until the column fields have been bound by
        ''' InitClass or InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranProceedColumn() As DataColumn
            Get
                Return Me.columnTotTranProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranIncomeColumn() As DataColumn
            Get
                Return Me.columnTotTranIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranGainsColumn() As DataColumn
            Get
                Return Me.columnTotTranGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotExpensesColumn() As DataColumn
            Get
                Return Me.columnTotExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranFxGnLColumn() As DataColumn
            Get
                Return Me.columnTotTranFxGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranAmortAccreColumn() As DataColumn
            Get
                Return Me.columnTotTranAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same number as Rows.Count; Browsable(false) keeps it out of designer property
        ''' grids.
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
        ''' An out-of-range index throws from Rows; otherwise the stored row is cast to the typed
        ''' row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectSumGainsRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectSumGainsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events match the base row events; the one for a changing row fires before
        ''' the change is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowChanging As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowChanged As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleting As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleted As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameter order must stay in step with the column order, because the values are
        ''' copied by position through ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal TotTranProceed As Decimal, ByVal TotTranIncome As Decimal, ByVal TotTranGains As Decimal, ByVal TotExpenses As Decimal, ByVal TotTranFxGnL As Decimal, ByVal TotTranAmortAccre As Decimal) As pLorvoVexPositionTrnSelectSumGainsRow
            Dim rowpLorvoVexPositionTrnSelectSumGainsRow As pLorvoVexPositionTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
            ' Position 0 goes to TotTranProceed and position 5 to TotTranAmortAccre. For example,
            ' values 100, 5, 20, 3, 1 and 0.5 give a row whose TotTranGains is 20.
            Dim columnValuesArray() As Object = New Object() {TotTranProceed, TotTranIncome, TotTranGains, TotExpenses, TotTranFxGnL, TotTranAmortAccre}
            rowpLorvoVexPositionTrnSelectSumGainsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionTrnSelectSumGainsRow)
            Return rowpLorvoVexPositionTrnSelectSumGainsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the other table, the base clone is created through CreateInstance, and its new
            ' columns must be rebound before the typed properties can be used.
            Dim cln As pLorvoVexPositionTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectSumGainsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pLorvoVexPositionTrnSelectSumGainsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name, and any name missing from the schema leaves
            ' that field as Nothing.
            Me.columnTotTranProceed = MyBase.Columns("TotTranProceed")
            Me.columnTotTranIncome = MyBase.Columns("TotTranIncome")
            Me.columnTotTranGains = MyBase.Columns("TotTranGains")
            Me.columnTotExpenses = MyBase.Columns("TotExpenses")
            Me.columnTotTranFxGnL = MyBase.Columns("TotTranFxGnL")
            Me.columnTotTranAmortAccre = MyBase.Columns("TotTranAmortAccre")
        End Sub
        
    End Class
    
End Class
End Namespace
