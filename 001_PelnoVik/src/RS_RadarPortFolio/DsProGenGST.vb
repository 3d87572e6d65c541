' Defines two typed in-memory tables nested in the DsProGenGST DataSet, each keeping its
' DataColumn objects in private fields so that callers can reach columns without looking them up
' by name. InitClass builds the columns for a fresh table, and InitVars finds the same columns
' again by name after cloning or deserialization, so both must use identical names. The
' multi-value add overload must supply its values in the order InitClass adds the columns. Row
' adds, removals and changes pass through the base DataTable, and the table's overrides then hand
' the typed row to its own events. On the first table, the shared GetTypedTableSchema supplies the
' XML schema for serialization and registers the DataSet schema in the caller's schema set unless
' a matching copy is already there. Option Strict is off, so implicit narrowing conversions and
' late binding compile in this file.
Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spSplitServNGSTFeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSplitServNGSTFeeRow)
        
        ''' <summary>
        ''' Each column field is filled by InitClass when the table is built and refilled by
        ''' InitVars after Clone, so it points at a column of this table instance rather than of
        ''' another.
        ''' </summary>
        Private columnTBDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnqSplitGL As Global.System.Data.DataColumn
        
        Private columnqPaymentType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSplitDrGL As Global.System.Data.DataColumn
        
        Private columnSplitCrGL As Global.System.Data.DataColumn
        
        Private columnServDrGL As Global.System.Data.DataColumn
        
        Private columnServCrGL As Global.System.Data.DataColumn
        
        Private columnGSTDrGL As Global.System.Data.DataColumn
        
        Private columnGSTCrGL As Global.System.Data.DataColumn
        
        Private columnGSTPmtFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' GSTRate is an Integer column, unlike the Decimal amount columns, so it holds whole
        ''' numbers only.
        ''' </summary>
        Private columnGSTRate As Global.System.Data.DataColumn
        
        Private columnTotalAmt As Global.System.Data.DataColumn
        
        Private columnTaxCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnServAmt As Global.System.Data.DataColumn
        
        Private columnGSTAmt As Global.System.Data.DataColumn
        
        Private columnCPGSTNo As Global.System.Data.DataColumn
        
        Private columnJournalFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from the OnRow overrides below, carrying the row already cast to
        ''' spSplitServNGSTFeeRow; the Changing and Deleting pair fire before the base table applies
        ''' the change, the Changed and Deleted pair after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spSplitServNGSTFeeRowChanging As spSplitServNGSTFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spSplitServNGSTFeeRowChanged As spSplitServNGSTFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spSplitServNGSTFeeRowDeleting As spSplitServNGSTFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spSplitServNGSTFeeRowDeleted As spSplitServNGSTFeeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
            ' The row must come from this table's NewRow or NewspSplitServNGSTFeeRow and must not
            ' already be in a table, otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call: NewRow yields a detached typed row through
        ''' NewRowFromBuilder, ItemArray fills every column at once, and Rows.Add attaches it and
        ''' checks the column rules at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspSplitServNGSTFeeRow( _
                    ByVal TBDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal GLCode As String,  _
                    ByVal qSplitGL As String,  _
                    ByVal qPaymentType As String,  _
                    ByVal Description As String,  _
                    ByVal SplitDrGL As String,  _
                    ByVal SplitCrGL As String,  _
                    ByVal ServDrGL As String,  _
                    ByVal ServCrGL As String,  _
                    ByVal GSTDrGL As String,  _
                    ByVal GSTCrGL As String,  _
                    ByVal GSTPmtFlag As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal GSTRate As Integer,  _
                    ByVal TotalAmt As Decimal,  _
                    ByVal TaxCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ServAmt As Decimal,  _
                    ByVal GSTAmt As Decimal,  _
                    ByVal CPGSTNo As String,  _
                    ByVal JournalFlag As Integer) As spSplitServNGSTFeeRow
            Dim rowspSplitServNGSTFeeRow As spSplitServNGSTFeeRow = CType(Me.NewRow,spSplitServNGSTFeeRow)
            ' The array order must match the order in which InitClass adds columns, because
            ' ItemArray assigns by position: element 0 goes to TBDate, element 13 (GSTPmtFlag) to
            ' the fourteenth column, and element 23 to JournalFlag. Swapping two String parameters
            ' here would silently store each value in the other's column.
            Dim columnValuesArray() As Object =  _
                    New Object() {TBDate, qFundCode, qCurrencyCode, GLCode, qSplitGL, qPaymentType, Description, SplitDrGL,  _
                        SplitCrGL, ServDrGL, ServCrGL, GSTDrGL, GSTCrGL, GSTPmtFlag, KeyInDate, KeyInBy, GSTRate,  _
                        TotalAmt, TaxCode, qCPCode, ServAmt, GSTAmt, CPGSTNo, JournalFlag}
            ' Assigning ItemArray while the row is still detached lets read-only columns such as
            ' GSTAmt and JournalFlag receive values. A string longer than its column's MaxLength,
            ' for example a four-character qCurrencyCode, is rejected here with an exception.
            rowspSplitServNGSTFeeRow.ItemArray = columnValuesArray
            ' Rows.Add fails if TBDate, qFundCode, qCurrencyCode or GLCode holds no value, since
            ' InitClass disallows DBNull there, so passing Nothing for one of those strings leads
            ' to an exception here.
            Me.Rows.Add(rowspSplitServNGSTFeeRow)
            Return rowspSplitServNGSTFeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the structure but not the rows into a new instance obtained
            ' through CreateInstance. InitVars then points every column field at the clone's own
            ' columns instead of the source table's.
            Dim cln As spSplitServNGSTFeeDataTable = CType(MyBase.Clone,spSplitServNGSTFeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spSplitServNGSTFeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqSplitGL = MyBase.Columns("qSplitGL")
            Me.columnqPaymentType = MyBase.Columns("qPaymentType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSplitDrGL = MyBase.Columns("SplitDrGL")
            Me.columnSplitCrGL = MyBase.Columns("SplitCrGL")
            Me.columnServDrGL = MyBase.Columns("ServDrGL")
            Me.columnServCrGL = MyBase.Columns("ServCrGL")
            Me.columnGSTDrGL = MyBase.Columns("GSTDrGL")
            Me.columnGSTCrGL = MyBase.Columns("GSTCrGL")
            Me.columnGSTPmtFlag = MyBase.Columns("GSTPmtFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnGSTRate = MyBase.Columns("GSTRate")
            Me.columnTotalAmt = MyBase.Columns("TotalAmt")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnServAmt = MyBase.Columns("ServAmt")
            Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
            Me.columnJournalFlag = MyBase.Columns("JournalFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes each column a plain stored column rather
            ' than a computed one, and MappingType.Element writes it as a child element, not an
            ' attribute, in XML output.
            Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqSplitGL = New Global.System.Data.DataColumn("qSplitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSplitGL)
            Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSplitDrGL = New Global.System.Data.DataColumn("SplitDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitDrGL)
            Me.columnSplitCrGL = New Global.System.Data.DataColumn("SplitCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitCrGL)
            Me.columnServDrGL = New Global.System.Data.DataColumn("ServDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServDrGL)
            Me.columnServCrGL = New Global.System.Data.DataColumn("ServCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServCrGL)
            Me.columnGSTDrGL = New Global.System.Data.DataColumn("GSTDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDrGL)
            Me.columnGSTCrGL = New Global.System.Data.DataColumn("GSTCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCrGL)
            Me.columnGSTPmtFlag = New Global.System.Data.DataColumn("GSTPmtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPmtFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnGSTRate = New Global.System.Data.DataColumn("GSTRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRate)
            Me.columnTotalAmt = New Global.System.Data.DataColumn("TotalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmt)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServAmt)
            Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmt)
            Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPGSTNo)
            Me.columnJournalFlag = New Global.System.Data.DataColumn("JournalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalFlag)
            ' These four columns are required, so a row lacking a value in any of them cannot be
            ' added to the table.
            Me.columnTBDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength caps string length in characters: qFundCode accepts up to 15, so a
            ' 16-character code is rejected when assigned.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            ' Columns with a MaxLength but no AllowDBNull line keep the default and may hold
            ' DBNull. qSplitGL and the six Dr/Cr columns are limited to 6 characters, unlike
            ' GLCode at 30.
            Me.columnqSplitGL.MaxLength = 6
            Me.columnqPaymentType.MaxLength = 5
            Me.columnDescription.MaxLength = 500
            Me.columnSplitDrGL.MaxLength = 6
            Me.columnSplitCrGL.MaxLength = 6
            Me.columnServDrGL.MaxLength = 6
            Me.columnServCrGL.MaxLength = 6
            Me.columnGSTDrGL.MaxLength = 6
            Me.columnGSTCrGL.MaxLength = 6
            Me.columnKeyInBy.MaxLength = 20
            ' The read-only columns (GSTRate, TotalAmt, qCPCode, ServAmt, GSTAmt, CPGSTNo,
            ' JournalFlag) can be filled while a row is detached, but assigning them on a row
            ' already in the table raises an exception.
            Me.columnGSTRate.ReadOnly = true
            Me.columnTotalAmt.ReadOnly = true
            Me.columnTaxCode.MaxLength = 10
            Me.columnqCPCode.ReadOnly = true
            Me.columnqCPCode.MaxLength = 20
            Me.columnServAmt.ReadOnly = true
            Me.columnGSTAmt.ReadOnly = true
            Me.columnCPGSTNo.ReadOnly = true
            Me.columnCPGSTNo.MaxLength = 50
            Me.columnJournalFlag.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspSplitServNGSTFeeRow() As spSplitServNGSTFeeRow
            Return CType(Me.NewRow,spSplitServNGSTFeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spSplitServNGSTFeeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spSplitServNGSTFeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spSplitServNGSTFeeRowChangedEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowChanged(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spSplitServNGSTFeeRowChangingEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowChanging(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spSplitServNGSTFeeRowDeletedEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowDeleted(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spSplitServNGSTFeeRowDeletingEvent) Is Nothing) Then
                RaiseEvent spSplitServNGSTFeeRowDeleting(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProGenGST instance supplies the namespace and the full DataSet schema
            ' and is used for nothing else.
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard admits zero or more elements from the XML Schema namespace, with
            ' Decimal.MaxValue meaning no upper bound; Lax validates them only where a matching
            ' schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes let a reader recover the DataSet namespace and the table
            ' class name from the schema alone.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spSplitServNGSTFeeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds some schema for the same target
            ' namespace; otherwise the DataSet schema is simply added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate is rewritten
                    ' into s2, which SetLength(0) empties before every pass so that leftover bytes
                    ' from a longer earlier schema cannot skew the length test.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule a candidate out without reading any bytes; equal
                        ' lengths start a byte-by-byte walk from the beginning of both streams.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first unequal pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search: the type is returned without
                            ' adding dsSchema, so repeated calls with the same set do not register
                            ' the same schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns from inside
                    ' the loop or falls through to the Add below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs shares the namespace or when none of those compared
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOExpPayeeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExpPayeeCalsavoRow)
        
        ''' <summary>
        ''' Column fields for the payee table, filled by InitClass in the public constructor and by
        ''' InitVars in the deserialization constructor, and exposed read-only through the Column
        ''' properties.
        ''' </summary>
        Private columnqPayeeCode As Global.System.Data.DataColumn
        
        Private columnPayeeName As Global.System.Data.DataColumn
        
        Private columnBRN_ICNo As Global.System.Data.DataColumn
        
        Private columnPayeeBankAccNo As Global.System.Data.DataColumn
        
        Private columnPayeeBankAccName As Global.System.Data.DataColumn
        
        Private columnPayeeBankCPCode As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named aaDORDAVIOExpPayeeCalsavo. BeginInit and EndInit bracket
        ''' InitClass so that the base table defers work that depends on the finished schema until
        ''' all columns are defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOExpPayeeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two separate CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qPayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPayeeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BRN_ICNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRN_ICNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayeeBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayeeBankAccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeBankAccName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayeeBankCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeBankCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDateColumn, like the other column properties, gives callers the column object
        ''' itself, so code can use it in lookups or bindings without repeating the column name
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
