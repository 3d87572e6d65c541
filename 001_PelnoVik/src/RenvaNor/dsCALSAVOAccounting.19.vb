' Defines two strongly typed tables inside the dsCALSAVOAccounting data set. One holds a wrap fee
' payment date per qFundCode and EOMDate pair; the other holds management, trustee and performance
' fee payment dates for the same pair of fields. Rows come from NewRow, which NewRowFromBuilder
' turns into typed row objects, and are added, found by their two-part key, or removed through
' thin wrappers over the Rows collection. Base row change and delete notifications are re-raised
' as typed events when a handler is attached. The column fields are set by InitClass when a table
' is built fresh, or by InitVars when the columns already exist, as after Clone or
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging, after the base class handling and before the change takes
            ''' effect, with the typed row and the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanging As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once a change to a row has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanged As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleting As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleted As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexWrapFeeAccrualTmpPmtRow(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow)
                ' The row must come from this table's NewRow and must not be attached yet;
                ' Rows.Add rejects a row from another table, and the primary key rejects a second
                ' row with the same qFundCode and EOMDate pair.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexWrapFeeAccrualTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As Date) As LorvoVexWrapFeeAccrualTmpPmtRow
                ' The cast works because NewRowFromBuilder makes NewRow return the typed row.
                Dim rowLorvoVexWrapFeeAccrualTmpPmtRow As LorvoVexWrapFeeAccrualTmpPmtRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualTmpPmtRow)
                ' ItemArray assigns by position, so the order must match the column order set in
                ' InitClass: qFundCode, EOMDate, WrapFeePayDate. A qFundCode longer than 15
                ' characters fails the MaxLength check.
                Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
                rowLorvoVexWrapFeeAccrualTmpPmtRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexWrapFeeAccrualTmpPmtRow)
                Return rowLorvoVexWrapFeeAccrualTmpPmtRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexWrapFeeAccrualTmpPmtRow
                ' Rows.Find searches the primary key built in InitClass, so key values go in key
                ' order, qFundCode then EOMDate; it returns Nothing when no row matches, and the
                ' cast passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexWrapFeeAccrualTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The copy gets its own columns, so InitVars rebinds its column fields by name;
                ' without it they would stay unset on the copy.
                Dim cln As LorvoVexWrapFeeAccrualTmpPmtDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualTmpPmtDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Base Clone and Copy call this to make the new table, so they yield this typed
                ' class and the cast in Clone succeeds.
                Return New LorvoVexWrapFeeAccrualTmpPmtDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup in the Columns collection returns Nothing when no column has that
                ' name, so a renamed column leaves its field Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which the
                ' value overload of AddLorvoVexWrapFeeAccrualTmpPmtRow relies on.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnEOMDate = New System.Data.DataColumn("EOMDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnWrapFeePayDate = New System.Data.DataColumn("WrapFeePayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePayDate)
                ' Passing true makes qFundCode plus EOMDate the primary key. This forbids a
                ' duplicate pair and is what FindByqFundCodeEOMDate searches.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
                ' All three columns reject DBNull, so a row from
                ' NewLorvoVexWrapFeeAccrualTmpPmtRow needs every value set before it is added.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnEOMDate.AllowDBNull = false
                Me.columnWrapFeePayDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexWrapFeeAccrualTmpPmtRow() As LorvoVexWrapFeeAccrualTmpPmtRow
                ' The new row is detached: it takes the schema but is not in Rows until
                ' AddLorvoVexWrapFeeAccrualTmpPmtRow is called with it.
                Return CType(Me.NewRow,LorvoVexWrapFeeAccrualTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This makes NewRow return the typed row, which the casts in
                ' NewLorvoVexWrapFeeAccrualTmpPmtRow and AddLorvoVexWrapFeeAccrualTmpPmtRow depend on.
                Return New LorvoVexWrapFeeAccrualTmpPmtRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, matching the objects
                ' NewRowFromBuilder creates.
                Return GetType(LorvoVexWrapFeeAccrualTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first; the typed event args are built only when a handler
                ' is attached, and the cast assumes the row is the typed class.
                If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowChanged(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same pattern as OnRowChanged, for the before-change notification.
                If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowChanging(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Same pattern, raised after a row is marked deleted.
                If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowDeleted(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Same pattern, raised before a row is marked deleted.
                If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowDeleting(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexWrapFeeAccrualTmpPmtRow(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow)
                ' Unlike DataRow.Delete, Rows.Remove drops the row at once, so no Deleted row is
                ' left for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization uses for this table, through the
                ' XmlSchemaProviderAttribute pattern.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' where the table's inline schema goes.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the ADO.NET diffgram
                ' namespace, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the data set's namespace and this table's class name, so
                ' a reader can map the XML back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexWrapFeeAccrualTmpPmtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serialized schema of the whole data set, which is shared by every table in it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared byte for byte with this one, so an identical schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 so each candidate is written into an empty stream; s1 is
                            ' written only once and is rewound before each comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only when lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or just after the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. For example,
                                ' with two 100-byte schemas that match, Position reaches 100 and
                                ' the method returns; if byte 40 differs, Position stops at 41 and
                                ' the next schema is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams, including on the early Return inside the
                        ' loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no stored schema matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
            
            ''' <summary>
            ''' Column fields behind the typed column properties; they are set by InitClass or
            ''' InitVars and stay Nothing until one of them runs.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnEOMDate As System.Data.DataColumn
            
            Private columnMngFeePayDate As System.Data.DataColumn
            
            Private columnTrusteeFeePayDate As System.Data.DataColumn
            
            Private columnPerfFeePayDate As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualEOMTmpPmt"
                ' BeginInit and EndInit bracket InitClass, so columns and constraints are added
                ' while the table is in initialization mode.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies only table-level settings from an existing table, with no columns or
                ' rows. table.DataSet must not be Nothing, because it is read in the checks below.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its data set; otherwise this table keeps its own values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their ToString culture names.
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
                ' The base constructor rebuilds columns from serialized data, so InitVars only
                ' rebinds the fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeePayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMngFeePayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeePayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeePayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeePayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPerfFeePayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count; Browsable(false) hides it from property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualEOMTmpPmtRow
                Get
                    ' Zero-based index into Rows; an index out of range throws from Rows, and the
                    ' cast assumes each row is a LorvoVexFeeAccrualEOMTmpPmtRow.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualEOMTmpPmtRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, carrying the typed row and the
            ''' action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanging As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
