' Defines part of two strongly typed ADO.NET DataTable classes inside the dsCALSAVOAccounting
' DataSet: one table keyed by fund code and month-end date that carries three payment dates, and
' one table that exposes a MinRollDate column and indexed row access. Rows are created through the
' NewRow/NewRowFromBuilder pair, so every row the tables hand out is the typed row class, and the
' typed events and finders depend on that. Column fields are set once by InitClass when a table is
' built and are looked up again by name in InitVars after Clone or deserialization.
' GetTypedTableSchema supplies the XML schema used when a table is serialized on its own, and it
' registers the DataSet schema in the caller's set at most once.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base DataTable events have fired, and only when a
        ''' handler is attached; handlers receive the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanged As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still readable, before the delete completes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleting As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the delete; by then the row's values can only be read
        ''' through the Original version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleted As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
            ' The row must be detached and must not belong to another table, or Rows.Add throws; a
            ' row that breaks Constraint1 or leaves a non-null column empty is rejected here too.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal MngFeePayDate As Date, ByVal TrusteeFeePayDate As Date, ByVal PerfFeePayDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
            Dim rowLorvoVexFeeAccrualEOMTmpPmtRow As LorvoVexFeeAccrualEOMTmpPmtRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
            ' ItemArray is positional, so this order must match the order in which InitClass adds
            ' the columns; swapping two of the date arguments would silently store them in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate}
            rowLorvoVexFeeAccrualEOMTmpPmtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexFeeAccrualEOMTmpPmtRow)
            Return rowLorvoVexFeeAccrualEOMTmpPmtRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
            ' Find searches the primary key that Constraint1 creates, so the values must be given
            ' as fund code then month-end date; it returns Nothing when no row matches, for
            ' example a known fund code paired with a month-end date that has no row.
            Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexFeeAccrualEOMTmpPmtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone carries the schema but no rows; InitVars then points the typed column
            ' fields at the clone's own columns rather than leaving them as they were after
            ' cloning.
            Dim cln As LorvoVexFeeAccrualEOMTmpPmtDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMTmpPmtDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this whenever it needs a fresh table of the same type, so
            ' clones stay of the typed class.
            Return New LorvoVexFeeAccrualEOMTmpPmtDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
            Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
            Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnMngFeePayDate = New Global.System.Data.DataColumn("MngFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFeePayDate = New Global.System.Data.DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFeePayDate = New Global.System.Data.DataColumn("PerfFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayDate)
            ' The final True makes this unique constraint the primary key, so a fund code may
            ' repeat across month-end dates but each fund code and date pair may appear once;
            ' adding the pair a second time throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
            ' Every column rejects DBNull, so a row built with NewRow must have all five values
            ' set before it is added.
            Me.columnqFundCode.AllowDBNull = false
            ' Fund codes longer than 15 characters are rejected when they are assigned to the row.
            Me.columnqFundCode.MaxLength = 15
            Me.columnEOMDate.AllowDBNull = false
            Me.columnMngFeePayDate.AllowDBNull = false
            Me.columnTrusteeFeePayDate.AllowDBNull = false
            Me.columnPerfFeePayDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualEOMTmpPmtRow() As LorvoVexFeeAccrualEOMTmpPmtRow
            ' Returns a detached typed row with the schema's defaults; it joins the table only
            ' when passed to the Add method.
            Return CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow produce the typed row class, which is what lets the CType casts on
            ' e.Row and Rows in this class succeed.
            Return New LorvoVexFeeAccrualEOMTmpPmtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells TypedTableBase and the base table which row type to use when it builds typed
            ' row arrays.
            Return GetType(LorvoVexFeeAccrualEOMTmpPmtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first keeps the untyped DataTable events firing before the typed
            ' event.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is Nothing until a handler subscribes, so no
            ' event argument object is built when nobody is listening.
            If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanged(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but for the changing notification that comes before
            ' the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanging(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification that follows a completed delete.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleted(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification that comes before a delete is applied.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleting(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no Deleted-state row
            ' is left behind for a later update pass to find.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its namespace and its
            ' serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is used as the representation of an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualEOMTmpPmtDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before it adds the DataSet schema, the method checks whether a schema with an
            ' identical serialized form is already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and compared byte by byte with
                    ' each registered candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate so that bytes from an earlier, longer
                        ' schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter, and only candidates of
                        ' equal length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1; since both
                            ' streams have the same length, reaching the end means every byte
                            ' matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means the schema is already in the set, so the type is
                            ' returned without adding a second copy.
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
            ' Reached when the namespace is absent from the set or no registered schema matched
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
    Partial Public Class spCreateWrapFeePmtJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateWrapFeePmtJournalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets the table name, then runs InitClass between BeginInit and EndInit so that the
            ' schema is applied as one initialization step.
            MyBase.New
            Me.TableName = "spCreateWrapFeePmtJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table; table.DataSet must not be
            ' Nothing, because it is dereferenced in each comparison.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its DataSet's value, so a table that inherits them continues to inherit
            ' them here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Only table-level settings are copied here; columns and rows are not.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the serialized columns and rows; InitVars then binds
            ' the typed column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
            Get
                ' Holds the column that was set by InitClass or found by InitVars.
                Return Me.columnMinRollDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows that have been deleted but whose
                ' changes have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeePmtJournalRow
            Get
                ' The index is zero-based; an index outside 0 to Count - 1 makes the Rows
                ' collection throw.
                Return CType(Me.Rows(index),spCreateWrapFeePmtJournalRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeePmtJournalRowChanging As spCreateWrapFeePmtJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeePmtJournalRowChanged As spCreateWrapFeePmtJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeePmtJournalRowDeleting As spCreateWrapFeePmtJournalRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
