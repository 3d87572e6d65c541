' Defines a typed ADO.NET DataSet with a payment transaction table and a rate table. In the
' payment table, InitClass creates 18 non-null columns and makes qInvNo the primary key. Rows come
' from NewRow through NewRowFromBuilder, so they are always the typed row class, and are added
' either whole or from an ordered value array. The row-change overrides pass each base DataTable
' notification on as a typed event. GetTypedTableSchema lets XML serialization describe the table,
' adding the DataSet schema to a schema set only once. The rate table is built by its constructors
' and exposes its columns through read-only accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAGSTPaymentTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTPaymentTrnRow)
        
        ''' <summary>
        ''' Casts the untyped row at the given position; the cast cannot fail because
        ''' NewRowFromBuilder makes every row of this class, and an index outside the row count
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGSTPaymentTrnRow
            Get
                Return CType(Me.Rows(index),BoAAAGSTPaymentTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only by the OnRow* overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanging As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowChanged As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowDeleting As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPaymentTrnRowDeleted As BoAAAGSTPaymentTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made earlier with NewBoAAAGSTPaymentTrnRow; the table's constraints are
        ''' checked here, so a duplicate qInvNo or a null in any column makes the add fail and
        ''' leaves the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call; the two parent rows supply qPaymentType and
        ''' qRecType through their first column, not through a plain string argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAGSTPaymentTrnRow( _
                    ByVal qInvNo As String,  _
                    ByVal OriginalInv As String,  _
                    ByVal qFundCode As String,  _
                    ByVal parentBoAAAGSTPmtTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo As BoAAAGSTPmtTypeCalsavoRow,  _
                    ByVal parentBoAAAGSTPmtRecTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo As BoAAAGSTPmtRecTypeCalsavoRow,  _
                    ByVal PayDate As Date,  _
                    ByVal ServAmt As Decimal,  _
                    ByVal GSTAmt As Decimal,  _
                    ByVal SettCurrency As String,  _
                    ByVal TaxCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal CPGSTNo As String,  _
                    ByVal Remarks As String,  _
                    ByVal EntryDate As Date,  _
                    ByVal CancelDate As Date,  _
                    ByVal UploadFlag As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoAAAGSTPaymentTrnRow
            Dim rowBoAAAGSTPaymentTrnRow As BoAAAGSTPaymentTrnRow = CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
            ' Array order must match the column order in InitClass, because ItemArray assigns by
            ' position: slot 0 is qInvNo, slot 5 is PayDate and slot 15 is UploadFlag. Reordering
            ' either list would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qInvNo, OriginalInv, qFundCode, Nothing, Nothing, PayDate, ServAmt, GSTAmt, SettCurrency, TaxCode, qCPCode, CPGSTNo, Remarks, EntryDate, CancelDate, UploadFlag, KeyInDate, KeyInBy}
            ' A parent that is Nothing leaves slot 3 or 4 as Nothing, which ItemArray turns into
            ' the column default (DBNull); since neither column allows null, the following
            ' Rows.Add then fails.
            If (Not (parentBoAAAGSTPmtTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo) Is Nothing) Then
                ' Index 0 takes the parent's first column, so a parent whose key column is not
                ' first would supply the wrong value.
                columnValuesArray(3) = parentBoAAAGSTPmtTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo(0)
            End If
            If (Not (parentBoAAAGSTPmtRecTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo) Is Nothing) Then
                columnValuesArray(4) = parentBoAAAGSTPmtRecTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo(0)
            End If
            ' Assigning the whole array converts each value to its column type in one step, e.g.
            ' an Integer in the ServAmt slot becomes a Decimal.
            rowBoAAAGSTPaymentTrnRow.ItemArray = columnValuesArray
            ' Adding runs the unique check on qInvNo and raises the Changing/Changed events with
            ' action Add before the row is returned.
            Me.Rows.Add(rowBoAAAGSTPaymentTrnRow)
            Return rowBoAAAGSTPaymentTrnRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key set by Constraint1 and returns Nothing when no
        ''' row has that qInvNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInvNo(ByVal qInvNo As String) As BoAAAGSTPaymentTrnRow
            Return CType(Me.Rows.Find(New Object() {qInvNo}),BoAAAGSTPaymentTrnRow)
        End Function
        
        ''' <summary>
        ''' The base copy fills the new table's Columns collection; InitVars then rebinds the typed
        ''' column fields by name so they refer to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAGSTPaymentTrnDataTable = CType(MyBase.Clone,BoAAAGSTPaymentTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs an empty table of the same type, e.g. during
        ''' Clone, so copies keep this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAGSTPaymentTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name to a column that already exists; a name not present
        ''' in Columns leaves its field as Nothing, and the typed accessors then return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqInvNo = MyBase.Columns("qInvNo")
            Me.columnOriginalInv = MyBase.Columns("OriginalInv")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqPaymentType = MyBase.Columns("qPaymentType")
            Me.columnqRecType = MyBase.Columns("qRecType")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnServAmt = MyBase.Columns("ServAmt")
            Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnEntryDate = MyBase.Columns("EntryDate")
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnUploadFlag = MyBase.Columns("UploadFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates the schema from nothing; the order of the Columns.Add calls fixes each column's
        ''' ordinal, which the value array in AddBoAAAGSTPaymentTrnRow depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqInvNo = New Global.System.Data.DataColumn("qInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvNo)
            Me.columnOriginalInv = New Global.System.Data.DataColumn("OriginalInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalInv)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentType)
            Me.columnqRecType = New Global.System.Data.DataColumn("qRecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRecType)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServAmt)
            Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmt)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPGSTNo)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnEntryDate = New Global.System.Data.DataColumn("EntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryDate)
            Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDate)
            Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this unique constraint the primary key, which is what lets
            ' FindByqInvNo use Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvNo}, true))
            ' Each column rejects DBNull, and MaxLength limits string lengths: SettCurrency
            ' accepts three characters, so a value such as "ABC" is stored but a four-character
            ' value is rejected when assigned.
            Me.columnqInvNo.AllowDBNull = false
            Me.columnqInvNo.Unique = true
            Me.columnqInvNo.MaxLength = 20
            Me.columnOriginalInv.AllowDBNull = false
            Me.columnOriginalInv.MaxLength = 20
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqPaymentType.AllowDBNull = false
            Me.columnqPaymentType.MaxLength = 5
            Me.columnqRecType.AllowDBNull = false
            Me.columnqRecType.MaxLength = 5
            Me.columnPayDate.AllowDBNull = false
            Me.columnServAmt.AllowDBNull = false
            Me.columnGSTAmt.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.MaxLength = 10
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPGSTNo.AllowDBNull = false
            Me.columnCPGSTNo.MaxLength = 50
            Me.columnRemarks.AllowDBNull = false
            ' Int32.MaxValue as MaxLength leaves Remarks with no practical length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnEntryDate.AllowDBNull = false
            Me.columnCancelDate.AllowDBNull = false
            Me.columnUploadFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' The new row is detached and takes part in no constraint check until it is passed to
        ''' AddBoAAAGSTPaymentTrnRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAGSTPaymentTrnRow() As BoAAAGSTPaymentTrnRow
            Return CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
        End Function
        
        ''' <summary>
        ''' Overriding the factory makes NewRow, Clone and loading create the typed row class, which
        ''' every CType to BoAAAGSTPaymentTrnRow in this table relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAGSTPaymentTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row type to expect, for example when it builds row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAGSTPaymentTrnRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first and then raises the typed event with the same row, cast,
        ''' and the same DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAGSTPaymentTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPaymentTrnRowChanged(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler aborts the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAGSTPaymentTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPaymentTrnRowChanging(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted, so handlers should not read its current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAGSTPaymentTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPaymentTrnRowDeleted(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion; like the Changing event, a handler that throws stops the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAGSTPaymentTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAGSTPaymentTrnRowDeleting(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Remove takes the row out of the collection entirely instead of only marking it Deleted,
        ''' so later change tracking does not record a deletion for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used by XmlSchemaProviderAttribute: wildcards for XML Schema
        ''' content and a diffgram, plus fixed attributes naming the namespace and table type. The
        ''' DataSet schema is added to xs only if no byte-identical schema is already registered for
        ''' its namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows zero to unlimited elements; the second requires at least
            ' one and keeps the default maximum of one.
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
            attribute2.FixedValue = "BoAAAGSTPaymentTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared by serialized content: each candidate with the same target
            ' namespace is written out and compared first by length and then byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for every candidate, so clearing it first
                        ' keeps bytes from the previous schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until a byte differs or s1 ends; with two
                            ' equal 500-byte outputs s1.Position reaches 500, equals s1.Length,
                            ' and the type is returned without adding.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched byte for byte, including when the namespace
            ' is present but its content differs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaAAAVATRateCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAVATRateCalsavoRow)
        
        ''' <summary>
        ''' Names the table and wraps InitClass in BeginInit/EndInit, so the columns are created
        ''' during initialization and are in place by the time EndInit completes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaAAAVATRateCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating columns; table must
        ''' belong to a DataSet because its DataSet's settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning DataSet's, so values the
            ' table took from its DataSet stay unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal.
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
        ''' The base constructor restores the columns from serialized data; InitVars then binds the
        ''' typed column fields to them, since InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field filled by InitClass or InitVars; it is Nothing if neither has run or
        ''' the column is missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, it hands out the live DataColumn, so changes made to it affect
        ''' this table's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
            End Get
        End Property
        
        ''' <summary>
        ''' Gives callers direct access to the column for expressions, sorting or binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object itself, not a value from any row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the shared column field, which InitVars rebinds whenever the table's
                ' columns are rebuilt.
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
