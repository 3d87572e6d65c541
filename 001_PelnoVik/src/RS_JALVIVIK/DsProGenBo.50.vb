' Defines a strongly typed table, nested in DsProGenBo, whose rows hold a trial-balance date, a GL
' code, fund, currency and short GL codes, and debit, credit, service and GST amounts. InitClass
' builds the columns, limits and the (TBDate, GLCode) primary key, and the typed column properties
' read the column fields it fills. Rows are created through NewRow, which calls NewRowFromBuilder
' to get typed rows; they join the table only when passed to Rows.Add, and FindByTBDateGLCode
' depends on that key. Clone calls InitVars so a copy's column fields point at its own columns,
' and the row event overrides re-raise base events as typed ones. GetTypedTableSchema describes
' the table for XML schema export and adds the dataset schema to the set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column field, which stays Nothing until InitClass or
                    ' InitVars has assigned it, so calling it earlier yields Nothing rather than
                    ' the column.
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLCode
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
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count. The Browsable(false) attribute keeps it out of
                    ' designer property grids without affecting code access.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection. The
                    ' cast holds because rows are built by NewRowFromBuilder as the typed row
                    ' class.
                    Return CType(Me.Rows(index),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' The row must have been created by this table, for example through
                ' NewpvLorvoVexDailyTrialBalanceMstGetGSTRow. A row that is already in a table is
                ' rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail
                ' here. The row stays detached until the Rows.Add below.
                Dim rowpvLorvoVexDailyTrialBalanceMstGetGSTRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow = CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Values are matched to columns by position, so this order must follow the order
                ' in which InitClass adds the columns: TBDate, GLCode, qFundCode, qCurrencyCode,
                ' ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt}
                ' The values are assigned while the row is still detached. That is the stage at
                ' which the read-only ServAmt and GSTAmt columns can still take values.
                rowpvLorvoVexDailyTrialBalanceMstGetGSTRow.ItemArray = columnValuesArray
                ' Rows.Add applies the table's constraints. If a row for the same date and GL code
                ' "4000" is already present, adding a second one with that date and "4000" throws
                ' ConstraintException, and the new row is not added.
                Me.Rows.Add(rowpvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Return rowpvLorvoVexDailyTrialBalanceMstGetGSTRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Key values must be in primary-key order, date first and GL code second, as set
                ' by the unique constraint in InitClass. Find returns Nothing when no row matches,
                ' and the cast passes Nothing through unchanged.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows, and it obtains the new object
                ' through CreateInstance, so the cast to this typed table succeeds.
                Dim cln As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable = CType(MyBase.Clone,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
                ' Re-reads the column fields by name from the clone's own Columns. Without this,
                ' the clone's typed accessors would not refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Gives the base Clone and Copy an instance of this typed class rather than a
                ' plain DataTable, which the casts in Clone rely on.
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name and must match the names used in InitClass exactly; a
                ' name with no matching column leaves its field as Nothing.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnServAmt = MyBase.Columns("ServAmt")
                Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column read and write as a child XML element of
                ' the row rather than as an attribute.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                ' The final True makes this constraint the table's PrimaryKey on (TBDate, GLCode),
                ' which Rows.Find and FindByTBDateGLCode depend on. It is added after both columns
                ' are in Columns because it refers to them.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' Both key columns reject DBNull, so every row has a full key that Find can match.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' MaxLength bounds string values at 30 for GLCode, 15 for qFundCode, 3 for
                ' qCurrencyCode and 6 for ShortGL. For example, a four-character currency code is
                ' rejected when it is stored.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                ' DebitAmt and CreditAmt are required. ServAmt and GSTAmt keep the default of
                ' allowing DBNull, so a row may lack them.
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' Setting a ReadOnly column on a row that is already in the table throws
                ' ReadOnlyException. These two amounts can therefore only be given while the row
                ' is detached, as the Add overload with values does, or when data is loaded.
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexDailyTrialBalanceMstGetGSTRow() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Returns a detached typed row with the table's columns. It is not counted or
                ' findable until passed to AddpvLorvoVexDailyTrialBalanceMstGetGSTRow.
                Return CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This is the hook that NewRow and data loading use to construct rows, which is
                ' why every row in this table is of the typed row class.
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so that operations needing the row
                ' type use this class instead of DataRow.
                Return GetType(pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged listeners see the change
                ' before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when it has subscribers, so no event-argument
                ' object is built otherwise. The row and its action, such as Add, Change or
                ' Commit, are passed through unchanged.
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied, with the base handler first, then the typed
                ' RowChanging event if anyone is subscribed.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after a row has been marked deleted; the typed event carries the same row
                ' and action as the base event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion takes effect, with the base handler running ahead of
                ' typed subscribers as in the other overrides.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Rows.Remove takes the row out of the collection immediately instead of leaving
                ' it in the Deleted state, so no deletion remains to be sent to a data source. The
                ' row must belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is a sequence of two lax wildcards: any
                ' number of XML Schema elements, then at least one diffgram element. Two fixed
                ' attributes name the dataset namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs of Decimal.MaxValue leaves the count of schema
                ' elements unbounded; the diffgram wildcard instead requires at least one.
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
                attribute2.FixedValue = "pvLorvoVexDailyTrialBalanceMstGetGSTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to the set at most once per identical content. If
                ' the set already has schemas for the same target namespace, each is compared byte
                ' by byte with this one.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written to s1 once; each existing schema in the
                        ' namespace is written to s2 in turn for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate, so a
                            ' longer earlier candidate leaves no leftover bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length already rules out a match, so the byte loop
                            ' runs only for candidates of equal length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the end of
                                ' s1 or at the first differing pair. For two 10-byte schemas that
                                ' differ at their fifth byte, s1 stops at position 5, short of its
                                ' length 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no existing schema matched
                ' byte for byte, so the dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
