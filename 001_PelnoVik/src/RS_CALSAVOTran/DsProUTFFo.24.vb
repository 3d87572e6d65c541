' Defines a typed DataTable of history records for orders, with sixteen non-null columns and RSPID
' as the unique primary key. InitClass builds the columns in a fixed order and sets their
' constraints. InitVars rebinds the cached column fields by name, and Clone uses it to point those
' fields at the clone's own columns. The row-event overrides run the base handling first and then
' raise matching typed events. GetTypedTableSchema describes the table for XML serialization and
' adds the dataset schema to the given set unless a byte-identical schema for the same target
' namespace is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFRSPOrderHstDataTable
            Inherits TypedTableBase(Of aaUTFRSPOrderHstRow)
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars assigned, which is
            ''' the same DataColumn object held in Columns, so it can index row values directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPIDColumn() As DataColumn
                Get
                    Return Me.columnRSPID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IMNoColumn() As DataColumn
                Get
                    Return Me.columnIMNo
                End Get
            End Property
            
            ''' <summary>
            ''' RegPayAmt is typed as Decimal in InitClass, so values keep exact decimal precision
            ''' rather than floating point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegPayAmtColumn() As DataColumn
                Get
                    Return Me.columnRegPayAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrColumn() As DataColumn
                Get
                    Return Me.columnPayCurr
                End Get
            End Property
            
            ''' <summary>
            ''' This column is limited to 20 characters in InitClass; longer strings are rejected
            ''' when assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwiftCodeColumn() As DataColumn
                Get
                    Return Me.columnSwiftCode
                End Get
            End Property
            
            ''' <summary>
            ''' RSPDate is a DateTime column and does not allow DBNull, so every row needs a value
            ''' here before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSPDateColumn() As DataColumn
                Get
                    Return Me.columnRSPDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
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
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can
            ''' exceed the number of live rows; Browsable(false) hides it from designer property
            ''' grids.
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
            ''' The index is a zero-based position in Rows, not an RSPID, and an out-of-range index
            ''' throws; the cast holds because NewRowFromBuilder makes every row of this table a
            ''' typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFRSPOrderHstRow
                Get
                    Return CType(Me.Rows(index),aaUTFRSPOrderHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must have been created by this table, for example through
            ''' NewaaUTFRSPOrderHstRow; Rows.Add checks it against the constraints, so a duplicate
            ''' RSPID or a null required column throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFRSPOrderHstRow(ByVal row As aaUTFRSPOrderHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFRSPOrderHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal CapTrnID As String,  _
                        ByVal UTFTrnID As String,  _
                        ByVal qFundPortfolioCode As String,  _
                        ByVal qUTFStockCode As String,  _
                        ByVal RSPID As String,  _
                        ByVal IMNo As String,  _
                        ByVal RegPayAmt As Decimal,  _
                        ByVal PayCurr As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal SwiftCode As String,  _
                        ByVal RSPDate As Date,  _
                        ByVal Status As String,  _
                        ByVal Remarks As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaUTFRSPOrderHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid;
                ' the row stays detached until Rows.Add below.
                Dim rowaaUTFRSPOrderHstRow As aaUTFRSPOrderHstRow = CType(Me.NewRow,aaUTFRSPOrderHstRow)
                ' Array positions must follow the column order built in InitClass; for example,
                ' RSPID is the sixth value and lands in column index 5, so reordering columns
                ' there without changing this array would shift every value.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, CapTrnID, UTFTrnID, qFundPortfolioCode, qUTFStockCode, RSPID, IMNo, RegPayAmt, PayCurr, qBankAccNo, SwiftCode, RSPDate, Status, Remarks, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column type and enforces
                ' MaxLength, so a PayCurr longer than three characters throws here, before the row
                ' is ever added.
                rowaaUTFRSPOrderHstRow.ItemArray = columnValuesArray
                ' This is where the primary key is checked; a second row with an existing RSPID
                ' throws a ConstraintException and is not added.
                Me.Rows.Add(rowaaUTFRSPOrderHstRow)
                Return rowaaUTFRSPOrderHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSPID(ByVal RSPID As String) As aaUTFRSPOrderHstRow
                ' Find searches on the primary key set by the UniqueConstraint in InitClass and
                ' returns Nothing when no row has that RSPID.
                Return CType(Me.Rows.Find(New Object() {RSPID}),aaUTFRSPOrderHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies only the schema, not rows, and builds the new object
                ' through CreateInstance, which is why the cast to this type succeeds.
                Dim cln As aaUTFRSPOrderHstDataTable = CType(MyBase.Clone,aaUTFRSPOrderHstDataTable)
                ' InitVars points the clone's column fields at the clone's own Columns, so its
                ' typed properties do not refer to this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to create an instance of this typed subclass
                ' instead of a plain DataTable.
                Return New aaUTFRSPOrderHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name; if a name is absent from Columns, the field
                ' becomes Nothing and the matching property returns Nothing.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnCapTrnID = MyBase.Columns("CapTrnID")
                Me.columnUTFTrnID = MyBase.Columns("UTFTrnID")
                Me.columnqFundPortfolioCode = MyBase.Columns("qFundPortfolioCode")
                Me.columnqUTFStockCode = MyBase.Columns("qUTFStockCode")
                Me.columnRSPID = MyBase.Columns("RSPID")
                Me.columnIMNo = MyBase.Columns("IMNo")
                Me.columnRegPayAmt = MyBase.Columns("RegPayAmt")
                Me.columnPayCurr = MyBase.Columns("PayCurr")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnSwiftCode = MyBase.Columns("SwiftCode")
                Me.columnRSPDate = MyBase.Columns("RSPDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ItemArray positions, which
                ' the field-by-field AddaaUTFRSPOrderHstRow overload depends on.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnCapTrnID = New DataColumn("CapTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapTrnID)
                Me.columnUTFTrnID = New DataColumn("UTFTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFTrnID)
                Me.columnqFundPortfolioCode = New DataColumn("qFundPortfolioCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundPortfolioCode)
                Me.columnqUTFStockCode = New DataColumn("qUTFStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFStockCode)
                Me.columnRSPID = New DataColumn("RSPID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPID)
                Me.columnIMNo = New DataColumn("IMNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIMNo)
                Me.columnRegPayAmt = New DataColumn("RegPayAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegPayAmt)
                Me.columnPayCurr = New DataColumn("PayCurr", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnSwiftCode = New DataColumn("SwiftCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwiftCode)
                Me.columnRSPDate = New DataColumn("RSPDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSPDate)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The true argument makes RSPID the table's primary key, which is what Rows.Find
                ' in FindByRSPID needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRSPID}, true))
                ' No column allows DBNull, and DataColumn defaults to DBNull, so a row from
                ' NewaaUTFRSPOrderHstRow must have every column set before it can be added.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnCapTrnID.AllowDBNull = false
                Me.columnCapTrnID.MaxLength = 19
                Me.columnUTFTrnID.AllowDBNull = false
                Me.columnUTFTrnID.MaxLength = 19
                Me.columnqFundPortfolioCode.AllowDBNull = false
                Me.columnqFundPortfolioCode.MaxLength = 15
                Me.columnqUTFStockCode.AllowDBNull = false
                Me.columnqUTFStockCode.MaxLength = 50
                Me.columnRSPID.AllowDBNull = false
                Me.columnRSPID.Unique = true
                Me.columnRSPID.MaxLength = 50
                Me.columnIMNo.AllowDBNull = false
                Me.columnIMNo.MaxLength = 50
                Me.columnRegPayAmt.AllowDBNull = false
                Me.columnPayCurr.AllowDBNull = false
                ' PayCurr is limited to three characters; a four-character value throws when
                ' assigned.
                Me.columnPayCurr.MaxLength = 3
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnSwiftCode.AllowDBNull = false
                Me.columnSwiftCode.MaxLength = 50
                Me.columnRSPDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 100
                Me.columnRemarks.AllowDBNull = false
                ' Integer.MaxValue removes any practical length limit on Remarks, but the column
                ' is still non-null, so an empty string is the least it can hold.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFRSPOrderHstRow() As aaUTFRSPOrderHstRow
                ' The new row is detached and not counted in Rows until
                ' AddaaUTFRSPOrderHstRow(row) is called with it.
                Return CType(Me.NewRow,aaUTFRSPOrderHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row this table creates is an
                ' aaUTFRSPOrderHstRow.
                Return New aaUTFRSPOrderHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This tells the base DataTable which row class the table uses.
                Return GetType(aaUTFRSPOrderHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so plain DataTable
                ' handlers run before the typed aaUTFRSPOrderHstRowChanged handlers.
                MyBase.OnRowChanged(e)
                RaiseEvent aaUTFRSPOrderHstRowChanged(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The typed Changing event fires after the untyped RowChanging handlers, while the
                ' change is still pending.
                RaiseEvent aaUTFRSPOrderHstRowChanging(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The Deleted events fire after the row is marked deleted; the typed event again
                ' comes after the base event.
                RaiseEvent aaUTFRSPOrderHstRowDeleted(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The typed Deleting event follows the untyped RowDeleting event, before the
                ' deletion is applied.
                RaiseEvent aaUTFRSPOrderHstRowDeleting(Me, New aaUTFRSPOrderHstRowChangeEvent(CType(e.Row,aaUTFRSPOrderHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFRSPOrderHstRow(ByVal row As aaUTFRSPOrderHstRow)
                ' Rows.Remove deletes the row and accepts that change, so unlike calling Delete on
                ' the row, no deleted row remains to be sent back in a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type wraps a sequence of wildcard elements and carries attributes
                ' naming the dataset namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of XML Schema elements, including none,
                ' and validates them laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one diffgram element, because MinOccurs is
                ' 1 and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A new DsProUTFFo is created only so its Namespace and serializable schema can be
                ' read.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFRSPOrderHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already has schemas for this target namespace, each one is compared
                ' byte for byte with this dataset's schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so an earlier
                            ' candidate's bytes cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first so a schema of a different size is
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads both streams together and stops at the first
                                ' differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop or an exception is thrown.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when no schema for the namespace was present or none matched byte for
                ' byte; for example, a single existing schema that differs in length is skipped
                ' and this one is added beside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
