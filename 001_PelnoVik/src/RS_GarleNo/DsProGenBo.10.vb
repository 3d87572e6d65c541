' Defines two strongly typed tables nested in the DsProGenBo dataset: one with a single required
' six-character ShortGL column, and one with eight read-only columns holding a date, five codes
' and two decimal amounts. Each table builds its columns once in InitClass when it is constructed.
' After deserialization or Clone, InitVars rebinds the cached column fields by name. The first
' table casts the base DataTable row events to its row class and re-raises them as typed events.
' GetTypedTableSchema describes the table's XML type and adds the dataset schema to the supplied
' set unless the comparison loop matches a schema already registered for that namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            
            ''' <summary>
            ''' Builds the only column of this table: ShortGL holds text of at most 6 characters and
            ''' cannot be DBNull, so a longer value is rejected when it is assigned and a row left
            ''' null is rejected when it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The field is assigned before Columns.Add so that the cached reference and the
                ' collection entry are the same DataColumn object.
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already carries the table's columns; it joins the table
            ''' only when it is added, and the cast succeeds because NewRowFromBuilder below creates
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Return CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this override every time it materializes a row, so every row in this
            ''' table is the typed class; without it the casts in the event overrides and in the row
            ''' factory would fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it wherever it needs
            ''' the row type, for example when it allocates row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' typed ones; the check on the backing delegate skips building the event arguments
            ''' when no typed handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangedEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, so typed handlers see the row while the edit is
            ''' still pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so handlers can read its
            ''' values only through DataRowVersion.Original; reading current values throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before deletion, while the row's current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so a later data-adapter update sees no delete for it; the row must belong
            ''' to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removepv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Used by XML serialization to describe this table's type: a sequence of any number of
            ''' XML Schema elements followed by one diffgram element, plus two fixed attributes. The
            ''' method also makes sure the set holds the dataset schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is created only to read its namespace and serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 together with a MaxOccurs of Decimal.MaxValue marks the schema
                ' element as optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only when a matching schema is
                ' available and otherwise accepts it unchecked.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so the diffgram element must appear
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the type to the dataset's namespace, so a reader can tell
                ' which dataset the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is what gets compared against, and if needed added to, the
                ' caller's set.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The stream comparison runs only when the set already has schemas under the same
                ' target namespace; otherwise control falls straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate is
                        ' then serialized into the reused s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 discards the previous candidate's bytes so that its
                            ' length reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects candidates of a different size
                            ' without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, because each ReadByte
                                ' moves its position; with two 100-byte streams that differ at
                                ' index 39, the loop stops with s1.Position at 40, and the search
                                ' goes on to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding the dataset schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace had no schemas; the dataset
                ' schema is added so that the returned type can be resolved against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
            Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            
            ''' <summary>
            ''' These eight fields cache the table's columns for the accessor properties. InitClass
            ''' fills them on construction, and InitVars refills them by column name after
            ''' deserialization or Clone, so they stay Nothing until one of the two has run.
            ''' </summary>
            Private columnTBDate As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnTBType As DataColumn
            
            Private columnqRptGrpID As DataColumn
            
            Private columnDebitAmount As DataColumn
            
            Private columnCreditAmount As DataColumn
            
            ''' <summary>
            ''' TableName is set first, and InitClass runs between BeginInit and EndInit, which
            ''' groups the column setup into one initialization pass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_LorvoVexDailyTBMstEndOfYearRollover"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows, and neither InitClass nor InitVars runs here. The source table must belong to
            ''' a DataSet, because its DataSet is read unguarded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value; otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity.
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
            ''' The base constructor restores the columns from the serialized data, so only InitVars
            ''' is needed to point the cached fields at them; calling InitClass here would try to
            ''' add the columns a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the cached field, so its result is only as current as
            ''' the last run of InitClass or InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmountColumn() As DataColumn
                Get
                    Return Me.columnDebitAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmountColumn() As DataColumn
                Get
                    Return Me.columnCreditAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted, so it
            ''' can be larger than the number of live rows.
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
            ''' The index goes straight to Rows, so a value outside 0 to Count - 1 throws, and the
            ''' result is cast to the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Get
                    Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are typed counterparts of the DataTable row events; they use this table's own
            ''' row-change delegate type so that handlers receive the typed row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example by the row factory
            ''' at the end of the class; adding a row that already belongs to a table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call; the Decimal amount parameters mean this
            ''' overload cannot store DBNull in those two columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBType As String, ByVal qRptGrpID As String, ByVal DebitAmount As Decimal, ByVal CreditAmount As Decimal) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Dim rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                ' The array positions must follow the column order set in InitClass: TBDate,
                ' GLCode, qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, CreditAmount.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, CreditAmount}
                ' The values are set while the row is still detached; ReadOnly applies only once a
                ' row is in the table, and the length limits are checked here, so a four-character
                ' qCurrencyCode throws at this point.
                rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                Return rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows, and it builds the new table
                ' through CreateInstance.
                Dim cln As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
                ' Rebinding makes the clone's column properties return the clone's own DataColumn
                ' objects rather than stale references.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this to create an empty table of this exact type when it
                ' clones or copies, which keeps the typed members available on the result.
                Return New pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a name missing from the collection leaves its
                ' field Nothing rather than throwing, so the names here must match those in
                ' InitClass.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnTBType = MyBase.Columns("TBType")
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnDebitAmount = MyBase.Columns("DebitAmount")
                Me.columnCreditAmount = MyBase.Columns("CreditAmount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added fixes their ItemArray positions, which
                ' the value-based Add overload depends on.
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnTBType = New DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnDebitAmount = New DataColumn("DebitAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmount)
                Me.columnCreditAmount = New DataColumn("CreditAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmount)
                ' Every column is ReadOnly, so once a row is in the table none of its values can
                ' be changed; they are set only before the row is added.
                Me.columnTBDate.ReadOnly = true
                Me.columnGLCode.ReadOnly = true
                ' MaxLength constrains only the string columns, to 30, 15, 3, 3 and 10 characters
                ' in turn; the date and decimal columns have no length limit.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnTBType.ReadOnly = true
                Me.columnTBType.MaxLength = 3
                Me.columnqRptGrpID.ReadOnly = true
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnDebitAmount.ReadOnly = true
                Me.columnCreditAmount.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The returned row is detached and empty, so it must be filled and passed to the
            ''' single-row Add overload before it becomes part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newpv_LorvoVexDailyTBMstEndOfYearRolloverRow() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Return CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
