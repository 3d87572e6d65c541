' Holds a typed table of nine columns keyed on the pair TBDate and GLCode, each row carrying fund,
' currency and ShortGL codes plus DebitAmt, CreditAmt, ServAmt and GSTAmt amounts. InitClass
' creates the columns, the composite primary key and the per-column limits, and InitVars rebinds
' the column fields by name; Clone relies on InitVars after the base copy. Rows come in through
' the Add overloads, whose positional value array must follow the column order fixed in InitClass,
' and are looked up by key through FindByTBDateGLCode. The base table's change and delete
' notifications are re-raised as typed events carrying the cast row. GetTypedTableSchema builds an
' XML schema type for the table and registers the owning DsProGenBo schema in a schema set unless
' a matching one is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Inherits TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            
            ''' <summary>
            ''' Each column accessor returns the field set by InitClass or InitVars, so it is
            ''' Nothing until one of them has run on this instance and must be refreshed whenever
            ''' the table's columns are rebuilt.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            ''' <summary>
            ''' ServAmt and GSTAmt are marked ReadOnly in InitClass and, unlike the other columns,
            ''' do not have AllowDBNull set to false, so a row may hold DBNull in them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count counts every row in the collection, including rows marked Deleted that
            ''' have not yet been removed by AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index goes straight to Rows, so an index outside zero to Count minus one fails
            ''' there, and the cast succeeds because NewRowFromBuilder makes every row of this table
            ''' the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the OnRow overrides below, after the base
            ''' table has run its own handling for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            ''' <summary>
            ''' Adding a row whose TBDate and GLCode pair already exists in the table breaks the
            ''' primary key from InitClass and the add is rejected with a constraint error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values in column order and adds it, so a key clash or a null in a
            ''' non-null column makes the add fail after the row was created but before it joins the
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Dim rowpvLorvoVexDailyTrialBalanceMstGetGSTRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow = CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Array positions map to columns in the order InitClass added them, for example
                ' position 5 lands in DebitAmt and position 8 in GSTAmt, so reordering the columns
                ' there requires reordering this array too.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt}
                ' Values for the ReadOnly ServAmt and GSTAmt columns are written here, while the
                ' row is still detached, before Rows.Add places it in the table.
                rowpvLorvoVexDailyTrialBalanceMstGetGSTRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Return rowpvLorvoVexDailyTrialBalanceMstGetGSTRow
            End Function
            
            ''' <summary>
            ''' Works because InitClass made TBDate and GLCode the primary key, in that order, which
            ''' is the order of the key array passed to Find.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Find returns Nothing when no row has this key pair, so callers must check the
                ' result before using it.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ''' typed column fields of that instance still need binding to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable = CType(MyBase.Clone,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
                ' Without this step the clone's accessors such as DebitAmtColumn would not refer
                ' to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning the typed class here is what lets the base Clone and other copy operations
            ''' produce a pvLorvoVexDailyTrialBalanceMstGetGSTDataTable rather than a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by its exact name in this table's Columns collection; a name
            ''' that is absent yields Nothing for that field, so the names here must match those
            ''' created in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Creates the nine columns, then the key and the null, length and read-only rules; the
            ''' order of the Columns.Add calls sets the positions used by ItemArray in the Add
            ''' overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnServAmt = New DataColumn("ServAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New DataColumn("GSTAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                ' The final true makes this unique constraint the table's primary key, which both
                ' forbids duplicate TBDate and GLCode pairs and enables Rows.Find in
                ' FindByTBDateGLCode.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' MaxLength limits apply to the string columns only: GLCode up to 30 characters,
                ' qFundCode 15, qCurrencyCode 3 and ShortGL 6, and longer values are rejected when
                ' assigned.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' These two flags are set after the other rules, so ServAmt and GSTAmt stay both
                ' read-only and nullable.
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The new row is detached and not yet in Rows; it must be filled and passed to
            ''' AddpvLorvoVexDailyTrialBalanceMstGetGSTRow to join the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexDailyTrialBalanceMstGetGSTRow() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Return CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, which is why every row in Rows
            ''' can be cast to the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides first runs the base handler and then raises the matching
            ''' typed event, testing the event's backing field so no event argument is built when
            ''' nobody is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexDailyTrialBalanceMstGetGSTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so no deleted-row state remains for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table as an XML schema complex type made of two wildcard elements and
            ''' two fixed attributes, and makes sure the DsProGenBo schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of zero and MaxOccurs of Decimal.MaxValue let the first wildcard
                ' appear any number of times, including not at all, with lax validation.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This second wildcard must appear at least once and carries the diffgram content
                ' used when a DataSet is written as XML.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute takes its value from a fresh DsProGenBo, so the
                ' type always reports the data set's namespace, and tableTypeName fixes the
                ' table's class name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexDailyTrialBalanceMstGetGSTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs has no schema under the data set's target namespace, the comparison is
                ' skipped and the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is serialised once into s1, and each existing schema
                        ' with the same namespace is serialised into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resetting s2's length clears the previous candidate's bytes so each
                            ' schema is compared from an empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length difference rules out a match at once, so only same-length
                            ' schemas go on to the byte-by-byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams and stops at the
                                ' first pair that differs or when s1 has no more bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the data set schema to xs again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early on a match or continues past the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching schema was found, so the data set schema is added to xs
                ' before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
