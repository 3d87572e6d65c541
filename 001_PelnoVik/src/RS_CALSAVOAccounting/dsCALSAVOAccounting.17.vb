' Holds part of the dsCALSAVOAccounting typed DataSet: a table with a single read-only date
' column, MinRollDate, and a wider table of wrap fee accrual history columns. Typed rows come from
' NewRow, which the base DataTable routes through NewRowFromBuilder, so every row in these tables
' is the matching typed row class and the casts in the add, item and event code hold. Column
' fields are filled either by InitClass, which builds new columns, or by InitVars, which looks up
' columns that already exist by name after Clone or deserialization, so the name strings in both
' must stay identical. Row change and delete notifications from the base table are raised again as
' typed events after the base handler has run. GetTypedTableSchema supplies the XML schema type
' for serialization and adds the DataSet schema to the caller's set only when an identical copy is
' not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spAutoWrapFeeSetOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of spAutoWrapFeeSetOffRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base table has handled the deletion, with the row cast
        ''' to spAutoWrapFeeSetOffRow and the same DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowDeleted As spAutoWrapFeeSetOffRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller already built, normally with NewspAutoWrapFeeSetOffRow;
        ''' Rows.Add throws if the row already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it so the caller can keep a
        ''' typed reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspAutoWrapFeeSetOffRow(ByVal MinRollDate As Date) As spAutoWrapFeeSetOffRow
            ' The cast cannot fail because NewRow goes through NewRowFromBuilder, which always
            ' creates an spAutoWrapFeeSetOffRow.
            Dim rowspAutoWrapFeeSetOffRow As spAutoWrapFeeSetOffRow = CType(Me.NewRow,spAutoWrapFeeSetOffRow)
            ' ItemArray is matched to columns by position, so the single element lands in
            ' MinRollDate, the table's only column; adding a column would shift this mapping.
            Dim columnValuesArray() As Object = New Object() {MinRollDate}
            ' The value is written while the row is still detached, before Rows.Add attaches it to
            ' the table.
            rowspAutoWrapFeeSetOffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspAutoWrapFeeSetOffRow)
            Return rowspAutoWrapFeeSetOffRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into the instance from CreateInstance, but the copy's
        ''' column fields start out as Nothing until InitVars binds them to the copied columns by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spAutoWrapFeeSetOffDataTable = CType(MyBase.Clone,spAutoWrapFeeSetOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone and Copy in the base class use this to get the typed table; returning a plain
        ''' DataTable would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spAutoWrapFeeSetOffDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name rather than creating them; if no column is called MinRollDate,
        ''' the indexer returns Nothing and the field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMinRollDate = MyBase.Columns("MinRollDate")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch, so it should run once per new table, never after columns
        ''' have been restored by Clone or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the value serialize as a child element of each row's XML
            ' element rather than as an attribute.
            Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRollDate)
            ' Marks MinRollDate read-only, which is why the add method writes it through ItemArray
            ' on a row that is not yet in the table.
            Me.columnMinRollDate.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; it is not in Rows until AddspAutoWrapFeeSetOffRow is called with
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspAutoWrapFeeSetOffRow() As spAutoWrapFeeSetOffRow
            Return CType(Me.NewRow,spAutoWrapFeeSetOffRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every new row, which is what makes all rows typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spAutoWrapFeeSetOffRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spAutoWrapFeeSetOffRow)
        End Function
        
        ''' <summary>
        ''' Base handling comes first so the untyped RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing while no handler is attached, so no event object
            ' is built in that case.
            If (Not (Me.spAutoWrapFeeSetOffRowChangedEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowChanged(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but fired before the change is committed, so a handler
            ' can still throw to stop it.
            MyBase.OnRowChanging(e)
            If (Not (Me.spAutoWrapFeeSetOffRowChangingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowChanging(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers reading its current
            ' values will get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletedEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleted(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired before the row is marked Deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleting(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts at once, so the row leaves the table and no pending
        ''' deletion is kept for a later update, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called through the XmlSchemaProvider mechanism: it returns a complex type describing the
        ''' serialized table and, as a side effect, makes sure xs holds the DataSet's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is made only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, with
            ' lax validation, so an inline schema may come first.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the DataSet diffgram namespace,
            ' which carries the row data and change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader learn the DataSet namespace and the table type
            ' name from the schema itself.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spAutoWrapFeeSetOffDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Only the DataSet's own schema is checked and added here; the complex type above is
            ' returned either way.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the target namespace is already in the set, the schemas there are compared byte
            ' for byte with this one before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused as the reference for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream hold each candidate in turn without
                        ' leftover bytes from the one before.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so the byte loop is
                        ' skipped; for example, a 500-byte schema is never compared with a
                        ' 480-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams, so a mismatch at byte 37 of 500
                            ' leaves s1 at position 38 and the test below fails; only a full match
                            ' leaves s1 at its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
        
        ''' <summary>
        ''' Each column field holds the DataColumn behind one property below; the fields are Nothing
        ''' until InitClass or InitVars sets them.
        ''' </summary>
        Private columnEOMDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnDollarDay As Global.System.Data.DataColumn
        
        Private columnWrapFeeRate As Global.System.Data.DataColumn
        
        Private columnWrapFee As Global.System.Data.DataColumn
        
        Private columnWrapFeePayDate As Global.System.Data.DataColumn
        
        Private columnWrapFeeCalcDate As Global.System.Data.DataColumn
        
        Private columnWrapFeePostDate As Global.System.Data.DataColumn
        
        Private columnWDLDate As Global.System.Data.DataColumn
        
        Private columnWDLType As Global.System.Data.DataColumn
        
        Private columnPartialWDLAmt As Global.System.Data.DataColumn
        
        Private columnForceSellCheck As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnWrapFeeSetOffBal As Global.System.Data.DataColumn
        
        Private columnFullSetOff As Global.System.Data.DataColumn
        
        Private columnWrapKey As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnWrapFeeTaxRate As Global.System.Data.DataColumn
        
        Private columnWrapFeeTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Constructor for a new, empty table with its full set of columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexWrapFeeAccrualHst"
            ' BeginInit and EndInit bracket InitClass so the table finishes initialising only once
            ' all columns are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes table-level settings from an existing table but no columns or rows; table.DataSet
        ''' is read, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so values the table inherits from its DataSet stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, not by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without a check.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from serialized data, so only InitVars
        ''' runs here; calling InitClass as well would try to add columns that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties give callers the DataColumn objects, for example for Select
        ''' expressions, sorting or binding, without repeating name strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOMDate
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
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeePayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeCalcDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeCalcDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePostDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeePostDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWDLDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWDLType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartialWDLAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartialWDLAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForceSellCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceSellCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeSetOffBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeSetOffBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullSetOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullSetOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapKey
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeTax
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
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
        ''' Index is zero-based and is passed straight to Rows, which throws when it is out of
        ''' range; the cast holds because every row is typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row change is committed, carrying the typed row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanging As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanged As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is marked Deleted, while its values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowDeleting As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
