' Typed ADO.NET table of daily trial balance rows, each holding a date, GL code, fund and currency
' codes, a short GL, debit and credit amounts, and service and GST amounts. InitClass builds the
' columns and their constraints, and the column fields then give typed access to them. When a copy
' is made, InitVars points those fields at the copy's own columns. Every row the table creates
' comes from NewRowFromBuilder, so rows read back can be cast to the typed row class. Row change
' and delete notifications pass from the base table to typed events. GetTypedTableSchema describes
' the table for XML schema export and registers the dataset schema in the given set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
        Inherits TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)
        
        ''' <summary>
        ''' The column properties return the fields set by InitClass or InitVars; TBDate is half of
        ''' the primary key and may never hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBDateColumn() As DataColumn
            Get
                Return Me.columnTBDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As DataColumn
            Get
                ' GLCode is the other half of the primary key: it is non-null and at most 30
                ' characters, and a longer string is rejected when it is assigned.
                Return Me.columnGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                ' qCurrencyCode is non-null and limited to 3 characters, so a value such as a
                ' four-letter code fails on assignment.
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortGLColumn() As DataColumn
            Get
                Return Me.columnShortGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAmtColumn() As DataColumn
            Get
                Return Me.columnDebitAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditAmtColumn() As DataColumn
            Get
                Return Me.columnCreditAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServAmtColumn() As DataColumn
            Get
                ' ServAmt is read-only and, unlike DebitAmt and CreditAmt, allows DBNull.
                Return Me.columnServAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmtColumn() As DataColumn
            Get
                Return Me.columnGSTAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides the count from design-time property grids; the value is simply
        ''' the number of rows currently in Rows, including rows marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection; the cast holds
                ' because NewRowFromBuilder makes every row of this table typed.
                Return CType(Me.Rows(index),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            ' The row must come from NewpvLorvoVexDailyTrialBalanceMstGetGSTRow; adding it
            ' enforces the (TBDate, GLCode) key and the non-null rules, so a duplicate pair throws
            ' a ConstraintException and the row stays out of Rows.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Dim rowpvLorvoVexDailyTrialBalanceMstGetGSTRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow = CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            ' The array order must match the column order added in InitClass, because ItemArray
            ' assigns values by position; swapping DebitAmt and CreditAmt here would silently
            ' store each amount in the other column.
            Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt}
            rowpvLorvoVexDailyTrialBalanceMstGetGSTRow.ItemArray = columnValuesArray
            ' Constraint checks happen at this point, so a call repeating an existing TBDate and
            ' GLCode pair throws after the row was built but before it is returned.
            Me.Rows.Add(rowpvLorvoVexDailyTrialBalanceMstGetGSTRow)
            Return rowpvLorvoVexDailyTrialBalanceMstGetGSTRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            ' Rows.Find works only because the unique constraint in InitClass is marked as the
            ' primary key; the values must be given in key order, date first, and no matching row
            ' gives Nothing.
            Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into the instance obtained from CreateInstance;
            ' InitVars then points the column fields at that copy's columns rather than the source
            ' table's.
            Dim cln As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable = CType(MyBase.Clone,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base methods that copy the table call this to obtain an instance of the typed class,
            ' not a plain DataTable.
            Return New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these strings must match the names used in
            ' InitClass; a mismatch leaves the field Nothing and the matching property returns
            ' Nothing.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The add order here sets column positions, which the value array in the add function
            ' relies on.
            Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnDebitAmt = New DataColumn("DebitAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmt)
            Me.columnCreditAmt = New DataColumn("CreditAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmt)
            Me.columnServAmt = New DataColumn("ServAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnServAmt)
            Me.columnGSTAmt = New DataColumn("GSTAmt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmt)
            ' The final True makes this constraint the table's primary key, so no two rows may
            ' share both TBDate and GLCode; rows with the same date but different GL codes are
            ' allowed.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
            Me.columnTBDate.AllowDBNull = false
            Me.columnGLCode.AllowDBNull = false
            ' MaxLength is checked when a string is assigned, so a 31-character GL code raises an
            ' exception instead of being truncated.
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
            Me.columnDebitAmt.AllowDBNull = false
            Me.columnCreditAmt.AllowDBNull = false
            ' Only these two amount columns are read-only, and they carry no AllowDBNull setting,
            ' so they may be left as DBNull.
            Me.columnServAmt.ReadOnly = true
            Me.columnGSTAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexDailyTrialBalanceMstGetGSTRow() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            ' The row is detached. It is not in Rows until passed to
            ' AddpvLorvoVexDailyTrialBalanceMstGetGSTRow.
            Return CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The table calls this for every NewRow, which is what makes the casts at Item, the
            ' add function and the event handlers valid.
            Return New pvLorvoVexDailyTrialBalanceMstGetGSTRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base table uses this type to know which row class its rows belong to.
            Return GetType(pvLorvoVexDailyTrialBalanceMstGetGSTRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first; the typed event is raised only when a handler is
            ' attached, and it carries the same row and action cast to the typed row.
            MyBase.OnRowChanged(e)
            If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This fires before the change is committed; an exception from a handler propagates to
            ' the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers reading its
            ' current values will fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no deletion is kept in the change set for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that describes this table, with a wildcard sequence for
            ' schema and diffgram content and two fixed attributes naming the dataset namespace
            ' and the table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XSD-namespace
            ' elements appear, while the diffgram element below must appear at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexDailyTrialBalanceMstGetGSTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's schema is added to xs only when no schema already there under the same
            ' target namespace is byte-identical in serialized form.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized dataset schema once; each candidate in the set is
                    ' written to s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a previous, longer
                        ' candidate from remaining in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without reading
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are left at their end after writing, so they are
                            ' rewound before the byte scan.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The scan reads one byte from each stream per pass and stops at the
                            ' first unequal pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged, because a matching schema is
                                ' taken to be registered already.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no candidate matched, so the dataset
            ' schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
