' Defines two typed DataTables nested in the dsCALSAVOAccounting DataSet. The first table holds
' one row per fund code and month-end date with three payment dates, and the second exposes a
' MinRollDate column. InitClass builds columns and constraints when a table is first constructed.
' InitVars re-binds the cached column fields after cloning or deserialization. Base-class row
' notifications are re-raised as strongly typed events, and GetTypedTableSchema supplies the XML
' schema for serialization, adding the DataSet schema to the set only when an identical copy is
' not already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
            
            ''' <summary>
            ''' Raised from the OnRowChanged, OnRowDeleting and OnRowDeleted overrides below, each
            ''' carrying the row cast to the typed row class together with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanged As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleting As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleted As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewLorvoVexFeeAccrualEOMTmpPmtRow,
            ''' because DataRowCollection.Add rejects a row that belongs to another table. A second
            ''' row with the same fund code and EOMDate breaks the primary key and throws a
            ''' ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. All five values are required because every column
            ''' disallows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal MngFeePayDate As Date, ByVal TrusteeFeePayDate As Date, ByVal PerfFeePayDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                Dim rowLorvoVexFeeAccrualEOMTmpPmtRow As LorvoVexFeeAccrualEOMTmpPmtRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
                ' Array positions map to column indexes in the order InitClass adds them, so index
                ' 0 is qFundCode, 1 is EOMDate, 2 is MngFeePayDate, 3 is TrusteeFeePayDate and 4
                ' is PerfFeePayDate; reordering columns in InitClass would silently shift these
                ' values.
                Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate}
                rowLorvoVexFeeAccrualEOMTmpPmtRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexFeeAccrualEOMTmpPmtRow)
                Return rowLorvoVexFeeAccrualEOMTmpPmtRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key set by Constraint1, so the key values must be
            ''' given in the same order as the key columns. It returns Nothing when no row matches;
            ''' for example, a fund code with no row for that EOMDate yields Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema through CreateInstance but leaves the typed
                ' column fields unset, so InitVars must run on the copy or its column properties
                ' would return Nothing.
                Dim cln As LorvoVexFeeAccrualEOMTmpPmtDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMTmpPmtDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create copies (Clone, Copy) as this typed class instead of a
            ''' plain DataTable, which the CType in Clone relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexFeeAccrualEOMTmpPmtDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so each name must match the one used in InitClass; a name
            ''' that is not found leaves the field as Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
            End Sub
            
            ''' <summary>
            ''' Runs only for a freshly constructed table; tables restored by deserialization
            ''' already have their columns and use InitVars instead.
            ''' </summary>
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
                ' The final True makes this constraint the primary key, so each fund can have at
                ' most one row per EOMDate, and FindByqFundCodeEOMDate depends on it.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' Setting a longer string on this column throws an ArgumentException, so fund
                ' codes over 15 characters are rejected when the value is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnEOMDate.AllowDBNull = false
                Me.columnMngFeePayDate.AllowDBNull = false
                Me.columnTrusteeFeePayDate.AllowDBNull = false
                Me.columnPerfFeePayDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualEOMTmpPmtRow() As LorvoVexFeeAccrualEOMTmpPmtRow
                Return CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this through the DataRowBuilder, which is why the CType casts to the
            ''' typed row in NewRow callers succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexFeeAccrualEOMTmpPmtRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so that DataTable's own RowChanged subscribers see the
            ''' change before the typed event. The typed event is raised only when it has handlers,
            ''' which avoids building the event argument needlessly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanged(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is committed, carrying the same typed row and action as the
            ''' other overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanging(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this fires the row is in the Deleted state, so reading its current
            ''' values from a handler throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleted(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row can still be read, before its RowState becomes Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualEOMTmpPmtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleting(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so no Deleted-state row
            ''' remains to be sent in a later update; use row.Delete when the deletion must be
            ''' persisted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for this table type. It returns a complex type
            ''' whose sequence accepts any schema content followed by one diffgram element, tagged
            ''' with the DataSet namespace and this table's type name, and it makes sure the DataSet
            ''' schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard is optional and unbounded, while the second must appear
                ' exactly once, because MaxOccurs keeps its default of 1.
                any1.MinOccurs = New Decimal(0)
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
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this namespace, each one is serialized
                ' and compared byte for byte with the DataSet schema, so an identical schema is
                ' never added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write lets one stream be reused for every
                            ' candidate schema without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte comparison is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set and the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early Return as well as on
                        ' normal exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or when no stored schema matched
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
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit so that the columns are added as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeePmtJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table settings from another DataTable. CaseSensitive, Locale and Namespace
            ''' are set only when they differ from the owning DataSet, so inherited values keep
            ''' following the DataSet. The source table must belong to a DataSet, because
            ''' table.DataSet is dereferenced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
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
            
            ''' <summary>
            ''' Used by binary deserialization: the base constructor restores the columns from the
            ''' SerializationInfo, and InitVars then binds the typed column fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field cached by InitClass or InitVars; it is Nothing until one
                    ' of them has run.
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) hides it from design-time property grids.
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
            Default Public ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeePmtJournalRow
                Get
                    ' The index is passed straight to the DataRowCollection, so a value outside 0
                    ' to Count-1 throws an IndexOutOfRangeException.
                    Return CType(Me.Rows(index),spCreateWrapFeePmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's row events, with the row exposed as
            ''' spCreateWrapFeePmtJournalRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanging As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanged As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowDeleting As spCreateWrapFeePmtJournalRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
