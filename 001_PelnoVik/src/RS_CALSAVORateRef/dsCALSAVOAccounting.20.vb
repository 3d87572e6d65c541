' Provides part of the strongly typed tables nested in dsCALSAVOAccounting: the row-creation,
' event and schema members of LorvoVexFeeAccrualTrnHstDataTable, and the full
' spWrapAccountForceSellingDataTable with four columns keyed by qFundCode. Rows are created
' through NewRow, which the base DataTable routes to NewRowFromBuilder so that every row is the
' typed row class. The typed Changing, Changed, Deleting and Deleted events are raised from the
' OnRow overrides, after the base DataTable has raised its own events. Column fields are filled
' either by InitClass, which builds the columns, or by InitVars, which looks the columns up by
' name after deserialization or cloning. GetTypedTableSchema supplies the XML schema type used
' when these tables are serialized on their own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualTrnHstRow() As LorvoVexFeeAccrualTrnHstRow
            ' Returns a detached row with the table's columns but no values. It is not in Rows
            ' until it is passed to Rows.Add.
            Return CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow return LorvoVexFeeAccrualTrnHstRow, so the cast in
            ' NewLorvoVexFeeAccrualTrnHstRow succeeds.
            Return New LorvoVexFeeAccrualTrnHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table holds, matching the class that
            ' NewRowFromBuilder creates.
            Return GetType(LorvoVexFeeAccrualTrnHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so the DataTable's untyped RowChanged handlers run before
            ' the typed ones. The cast of e.Row holds because NewRowFromBuilder makes every row
            ' the typed class.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when at least one handler is attached, so no
            ' event-args object is built otherwise.
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanged(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed. An exception thrown by a
            ' handler therefore stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanging(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Same pattern as OnRowChanged. The row passed on is already in the Deleted state, so
            ' reading its current values fails.
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleted(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting handlers see the row before its state changes. An exception thrown there
            ' stops the delete.
            If (Not (Me.LorvoVexFeeAccrualTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleting(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted. A
            ' later update that works from row states does not see it as a pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is any number of XML Schema elements followed by
            ' one diffgram element. It then makes sure the DataSet schema is present in xs exactly
            ' once for an identical copy.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema. No data from it is used.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any number
            ' of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, and it is processed laxly like the first.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attribute values tie the type to the DataSet's namespace and to this
            ' table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualTrnHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set is checked only when it already holds schemas for the DataSet's
            ' target namespace. Otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each existing schema in the
                    ' namespace is then written into s2 and compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so its Length reflects only the
                        ' current schema and not earlier ones.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose written lengths differ are skipped without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            ' Writing leaves both streams positioned at their end, so both are
                            ' rewound before comparing.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first unequal pair of bytes or when s1 is used
                            ' up. For two equal 3-byte streams it reads three pairs and exits with
                            ' s1.Position = 3 = s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema again, and the Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return and any
                    ' exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched or none existed for the namespace. In the
            ' first case xs holds more than one schema for the same namespace after this.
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
        ''' Set by InitClass when the table is built, or by InitVars by column name. It stays
        ''' Nothing until one of them runs.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnWrapFee As DataColumn
        
        Private columnSuccessFlag As DataColumn
        
        ''' <summary>
        ''' Builds the empty table with its name and full column set. InitClass runs between
        ''' BeginInit and EndInit, so the columns and constraints are set up as one initialization.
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
        ''' Copies only the table-level settings of an existing table and keeps those equal to the
        ''' DataSet's defaults inherited. The column fields stay unset until InitVars runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table passed in must belong to a DataSet, because its DataSet's CaseSensitive,
            ' Locale and Namespace are read for comparison.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. A table whose locale name matches the
            ' DataSet's keeps inheriting it.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor rebuilds the columns from the serialized data. InitVars then
            ' binds the typed column fields to them by name.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spWrapAccountForceSellingRow
            Get
                ' The index refers to Rows, so deleted rows still occupy positions. An index
                ' outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),spWrapAccountForceSellingRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowChanging As spWrapAccountForceSellingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowChanged As spWrapAccountForceSellingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowDeleting As spWrapAccountForceSellingRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spWrapAccountForceSellingRowDeleted As spWrapAccountForceSellingRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
            ' Adds a row made by NewspWrapAccountForceSellingRow. Adding enforces Constraint1 and
            ' the non-null rule on qFundCode.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspWrapAccountForceSellingRow(ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal SuccessFlag As Integer) As spWrapAccountForceSellingRow
            ' The values are assigned by position, so their order must match the column order
            ' created in InitClass: qFundCode, FundCurrency, WrapFee, SuccessFlag.
            Dim rowspWrapAccountForceSellingRow As spWrapAccountForceSellingRow = CType(Me.NewRow,spWrapAccountForceSellingRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundCurrency, WrapFee, SuccessFlag}
            rowspWrapAccountForceSellingRow.ItemArray = columnValuesArray
            ' A second row with an existing qFundCode, for example "ABC" added twice, makes this
            ' Add throw a ConstraintException. A null qFundCode throws NoNullAllowedException, and
            ' the row is not added.
            Me.Rows.Add(rowspWrapAccountForceSellingRow)
            Return rowspWrapAccountForceSellingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As spWrapAccountForceSellingRow
            ' Rows.Find searches by the primary key, which Constraint1 sets to qFundCode. It
            ' returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qFundCode}),spWrapAccountForceSellingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new table through CreateInstance and copies the schema
            ' without data. InitVars then points the typed column fields at the clone's own
            ' columns.
            Dim cln As spWrapAccountForceSellingDataTable = CType(MyBase.Clone,spWrapAccountForceSellingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base table build copies of this typed table rather than a plain DataTable.
            Return New spWrapAccountForceSellingDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name, so renaming a column in InitClass without changing it
            ' here leaves the matching field Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnWrapFee = MyBase.Columns("WrapFee")
            Me.columnSuccessFlag = MyBase.Columns("SuccessFlag")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions, which the value-array
            ' overload of AddspWrapAccountForceSellingRow relies on.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnSuccessFlag = New DataColumn("SuccessFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuccessFlag)
            ' The last argument makes Constraint1 the primary key as well as a unique constraint.
            ' FindByqFundCode depends on this.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
            ' A row whose qFundCode is null cannot be added to the table.
            Me.columnqFundCode.AllowDBNull = false
            ' Keeps the column's Unique flag in line with Constraint1 on the same single column.
            Me.columnqFundCode.Unique = true
            ' A qFundCode longer than 15 characters is rejected when set, for example a
            ' 16-character code. FundCurrency is likewise limited to 3 characters.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.MaxLength = 3
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspWrapAccountForceSellingRow() As spWrapAccountForceSellingRow
            ' Typed form of NewRow. The row is detached until it is added.
            Return CType(Me.NewRow,spWrapAccountForceSellingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row created by NewRow passes through here, so the typed row casts in this
            ' class succeed.
            Return New spWrapAccountForceSellingRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spWrapAccountForceSellingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spWrapAccountForceSellingRowChangedEvent) Is Nothing) Then
                ' Handlers attached to the typed event receive the typed row and the DataRowAction
                ' from the base event.
                RaiseEvent spWrapAccountForceSellingRowChanged(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spWrapAccountForceSellingRowChangingEvent) Is Nothing) Then
                ' Runs before the change is committed. A handler that throws stops the change.
                RaiseEvent spWrapAccountForceSellingRowChanging(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spWrapAccountForceSellingRowDeletedEvent) Is Nothing) Then
                ' The row passed on is already in the Deleted state when this event is raised.
                RaiseEvent spWrapAccountForceSellingRowDeleted(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spWrapAccountForceSellingRowDeletingEvent) Is Nothing) Then
                ' Raised before the delete takes effect. A handler that throws stops it.
                RaiseEvent spWrapAccountForceSellingRowDeleting(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
            ' Removes the row outright rather than marking it Deleted, so no pending delete
            ' remains for it.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
