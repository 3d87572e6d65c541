' Defines two strongly typed DataTables inside the DsProGenGST DataSet: a payment transaction
' table keyed by qInvNo, and a rate table with seven columns. A typed row is created through
' NewRow, which calls NewRowFromBuilder. It is filled through ItemArray and added to Rows. Adding
' or deleting a row runs the OnRow* overrides, which re-raise the base events as typed events.
' Column fields are either built by InitClass or re-bound by name through InitVars after Clone or
' deserialization. GetTypedTableSchema returns the XML schema type used for serialization, and it
' adds the DataSet schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class BoAAAGSTPaymentTrnDataTable
            Inherits TypedTableBase(Of BoAAAGSTPaymentTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base class has processed the deletion, carrying
            ''' the row cast to BoAAAGSTPaymentTrnRow together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPaymentTrnRowDeleted As BoAAAGSTPaymentTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally from NewBoAAAGSTPaymentTrnRow; the
            ''' non-null, maximum-length and unique-qInvNo rules set in InitClass are checked at
            ''' this point, and a violation throws instead of adding the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking the qPaymentType and qRecType
            ''' values from the two parent rows rather than from plain strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowBoAAAGSTPaymentTrnRow As BoAAAGSTPaymentTrnRow = CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
                ' Positions must follow the order in which InitClass adds the columns; slots 3 and
                ' 4 are qPaymentType and qRecType, left as Nothing here so that the parent rows
                ' can fill them.
                Dim columnValuesArray() As Object = New Object() {qInvNo, OriginalInv, qFundCode, Nothing, Nothing, PayDate, ServAmt, GSTAmt, SettCurrency, TaxCode, qCPCode, CPGSTNo, Remarks, EntryDate, CancelDate, UploadFlag, KeyInDate, KeyInBy}
                ' When a parent is Nothing its slot stays Nothing, and ItemArray turns that into
                ' the column default (DBNull); qPaymentType has AllowDBNull = false, so the later
                ' Rows.Add then throws.
                If (Not (parentBoAAAGSTPmtTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo) Is Nothing) Then
                    ' Copies the value at index 0 of the parent row, that is the parent table's
                    ' first column; the link is made by value only, and no DataRelation is
                    ' consulted here.
                    columnValuesArray(3) = parentBoAAAGSTPmtTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo(0)
                End If
                If (Not (parentBoAAAGSTPmtRecTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo) Is Nothing) Then
                    ' Same treatment for the second parent: its first column becomes qRecType, and
                    ' a Nothing parent leaves qRecType null so the non-null rule rejects the row
                    ' on add.
                    columnValuesArray(4) = parentBoAAAGSTPmtRecTypeCalsavoRowByFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo(0)
                End If
                ' Assigns all 18 columns in one step; an array longer than the column count
                ' throws, and a value that cannot convert to the column type, such as a non-date
                ' string for PayDate, fails here before the row is added.
                rowBoAAAGSTPaymentTrnRow.ItemArray = columnValuesArray
                ' A second row with an existing qInvNo breaks Constraint1 and throws, so the row
                ' is not added and the caller receives an exception rather than the return value.
                Me.Rows.Add(rowBoAAAGSTPaymentTrnRow)
                Return rowBoAAAGSTPaymentTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because Constraint1 was created with isPrimaryKey true, making
            ''' qInvNo the primary key; when no row matches, Find returns Nothing and the cast
            ''' passes Nothing through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInvNo(ByVal qInvNo As String) As BoAAAGSTPaymentTrnRow
                Return CType(Me.Rows.Find(New Object() {qInvNo}),BoAAAGSTPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no rows, creating the new table through
            ''' CreateInstance; InitVars then points the column fields at the clone's own columns so
            ''' its typed accessors do not read this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As BoAAAGSTPaymentTrnDataTable = CType(MyBase.Clone,BoAAAGSTPaymentTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base cloning and serialization code create this derived type rather than a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New BoAAAGSTPaymentTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds every column field by name to a column that already exists; a name absent
            ''' from Columns gives Nothing for that field instead of an error, so renaming a column
            ''' here and not in InitClass breaks the typed accessors silently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Builds the schema from scratch; the order of the Columns.Add calls fixes each
            ''' column's index, and AddBoAAAGSTPaymentTrnRow depends on those indexes for its
            ''' ItemArray positions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqInvNo = New DataColumn("qInvNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvNo)
                Me.columnOriginalInv = New DataColumn("OriginalInv", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriginalInv)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqPaymentType = New DataColumn("qPaymentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentType)
                Me.columnqRecType = New DataColumn("qRecType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRecType)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnServAmt = New DataColumn("ServAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New DataColumn("GSTAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnTaxCode = New DataColumn("TaxCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPGSTNo = New DataColumn("CPGSTNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPGSTNo)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnEntryDate = New DataColumn("EntryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntryDate)
                Me.columnCancelDate = New DataColumn("CancelDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnUploadFlag = New DataColumn("UploadFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The true argument makes this unique constraint the primary key, which
                ' FindByqInvNo needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInvNo}, true))
                Me.columnqInvNo.AllowDBNull = false
                Me.columnqInvNo.Unique = true
                ' A string longer than the MaxLength set on a column is rejected when it is
                ' assigned; for example, a 21-character qInvNo throws here because the limit is
                ' 20.
                Me.columnqInvNo.MaxLength = 20
                Me.columnOriginalInv.AllowDBNull = false
                Me.columnOriginalInv.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqPaymentType.AllowDBNull = false
                Me.columnqPaymentType.MaxLength = 5
                Me.columnqRecType.AllowDBNull = false
                Me.columnqRecType.MaxLength = 5
                ' Date, Decimal and Integer columns get no MaxLength, but every column in this
                ' table is required, so every field must be supplied before the row is added.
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
                ' Int32.MaxValue removes any practical length limit on Remarks, but the column
                ' still cannot be null; an empty string is the way to store no remark.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnEntryDate.AllowDBNull = false
                Me.columnCancelDate.AllowDBNull = false
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it does not count in Rows and is
            ''' not checked against constraints until it is passed to AddBoAAAGSTPaymentTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGSTPaymentTrnRow() As BoAAAGSTPaymentTrnRow
                Return CType(Me.NewRow,BoAAAGSTPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, and by rows created during loading, so that every row in this
            ''' table is a BoAAAGSTPaymentTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoAAAGSTPaymentTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAGSTPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first and the typed event second, so subscribers to
            ''' BoAAAGSTPaymentTrnRowChanged see the row with its change already applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent BoAAAGSTPaymentTrnRowChanged(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, so typed handlers see the row in its pre-change
            ''' state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAGSTPaymentTrnRowChanging(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' At this point the row is already marked as deleted, so handlers that read its
            ''' current column values will fail; they must read the Original version instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAGSTPaymentTrnRowDeleted(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised while the row is still intact, which is the last point at which a handler can
            ''' read its current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAGSTPaymentTrnRowDeleting(Me, New BoAAAGSTPaymentTrnRowChangeEvent(CType(e.Row,BoAAAGSTPaymentTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change in one step, so unlike Delete it
            ''' leaves no deleted row behind for GetChanges or a data adapter to send to a database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGSTPaymentTrnRow(ByVal row As BoAAAGSTPaymentTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table: any number of elements in the XSD namespace,
            ''' followed by exactly one diffgram element, with fixed namespace and tableTypeName
            ''' attributes, and it registers the DataSet schema in the caller's set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenGST is created only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue mean that the inline schema elements
                ' may be absent or repeat without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear once, and its MaxOccurs stays at the default of
                ' 1.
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
                ' Only when the set already holds schemas for this target namespace is a
                ' byte-by-byte comparison needed to avoid adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written only once, outside the loop, while s2 is cleared and
                        ' rewritten for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch proves the schemas differ, so the byte comparison
                            ' is skipped; equal lengths still need the full scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams; for example, with two 100-byte
                                ' streams that differ at byte 40 the loop stops with Position at
                                ' 41, which is not 100, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return on a match and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched exactly.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaAAAVATRateCalsavoDataTable
            Inherits TypedTableBase(Of aaAAAVATRateCalsavoRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, returned by the ...Column properties;
            ''' they stay Nothing until InitClass or InitVars sets them.
            ''' </summary>
            Private columnCountry As DataColumn
            
            Private columnEffectiveDate As DataColumn
            
            Private columnGSTNo As DataColumn
            
            Private columnGSTRate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnWithholdingTax As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit wrap InitClass, so constraint and expression handling is
            ''' deferred until the whole schema is in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAAVATRateCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows;
            ''' table must belong to a DataSet because its DataSet is read, and CaseSensitive,
            ''' Locale and Namespace are copied only where the table overrides its DataSet's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name through ToString rather than by
                ' reference.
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then re-binds the column fields to them, because InitClass would create duplicate
            ''' columns here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The ...Column properties expose the DataColumn objects themselves, for use in
            ''' expressions, sorting or constraints, rather than any row's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CountryColumn() As DataColumn
                Get
                    Return Me.columnCountry
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTNoColumn() As DataColumn
                Get
                    Return Me.columnGSTNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRateColumn() As DataColumn
                Get
                    Return Me.columnGSTRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WithholdingTaxColumn() As DataColumn
                Get
                    Return Me.columnWithholdingTax
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designers; its value is always Rows.Count,
            ''' so deleted rows that have not yet been accepted are included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count - 1 throws from Rows; the cast succeeds because this
            ''' table's rows are created as aaAAAVATRateCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAAVATRateCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAAVATRateCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the RowChanging and RowChanged events, whose handlers receive
            ''' the row as an aaAAAVATRateCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAVATRateCalsavoRowChanging As aaAAAVATRateCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAVATRateCalsavoRowChanged As aaAAAVATRateCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
