' Defines a typed DataSet whose nested tables give typed access to rows: the first table has a
' fixed three-column schema, typed add/remove helpers, typed row events and an XML schema
' provider, and the second table follows the same construction pattern and exposes its own column
' accessors. Each table is built in one of three ways: the public constructor creates the columns,
' the Friend constructor copies table-level settings from an existing DataTable, and the protected
' constructor restores a serialized table. After cloning or deserialization, InitVars re-binds the
' private column fields by name, and the column properties return those fields. Row events flow
' from the base DataTable into the OnRow* overrides, which then raise the matching typed event.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute makes XML serialization call the shared GetTypedTableSchema
        ''' for this type's schema, and Serializable lets binary serialization rebuild the table
        ''' through the protected constructor.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexPositionTrnCountTranByVoucherIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnCountTranByVoucherIDRow)
            
            ''' <summary>
            ''' Holds the qTrnCode column. InitClass sets it on construction and InitVars re-binds
            ''' it after Clone or deserialization; qTrnCodeColumn returns this field.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTranDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Integer column that InitClass marks read-only.
            ''' </summary>
            Private columnTranCount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnCountTranByVoucherID"
                ' BeginInit and EndInit bracket the column setup, so InitClass runs as one
                ' initialization step and EndInit closes it.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; setting them always would pin values that would
                ' otherwise follow the DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are not inherited from the DataSet, so they are
                ' copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranCount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows that are marked Deleted but not yet accepted, so
                    ' Count can exceed the number of rows visible through a DataView.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnCountTranByVoucherIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides below, each after its
            ''' base handler has run, and they wrap the row and action in the typed event-args
            ''' class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanging As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanged As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal qTrnCode As String, ByVal TranDesc As String, ByVal TranCount As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
                Dim rowpLorvoVexPositionTrnCountTranByVoucherIDRow As pLorvoVexPositionTrnCountTranByVoucherIDRow = CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
                ' For example, ("AB", "Buy", 5) puts "AB" in qTrnCode, "Buy" in TranDesc and 5 in
                ' TranCount; a code of "ABC" exceeds qTrnCode's MaxLength of 2 and is rejected
                ' when ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TranDesc, TranCount}
                ' The values are assigned while the row is still detached, before Rows.Add, so the
                ' typed row events fire once on the Add with the row fully populated.
                rowpLorvoVexPositionTrnCountTranByVoucherIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnCountTranByVoucherIDRow)
                Return rowpLorvoVexPositionTrnCountTranByVoucherIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it, so the copy's column objects need not be the ones its private fields refer
                ' to. InitVars re-binds them by name; without that step the column properties on
                ' the clone could return columns that are not in its Columns collection.
                Dim cln As pLorvoVexPositionTrnCountTranByVoucherIDDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base-class operations such as Clone and Copy produce this typed table
                ' instead of a plain DataTable.
                Return New pLorvoVexPositionTrnCountTranByVoucherIDDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTranDesc = MyBase.Columns("TranDesc")
                Me.columnTranCount = MyBase.Columns("TranCount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTranDesc = New Global.System.Data.DataColumn("TranDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranDesc)
                Me.columnTranCount = New Global.System.Data.DataColumn("TranCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCount)
                ' qTrnCode may not hold DBNull, so a row must receive a code before it can be
                ' added.
                Me.columnqTrnCode.AllowDBNull = false
                ' String columns enforce MaxLength when a value is set: at most 2 characters for
                ' qTrnCode and 30 for TranDesc.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTranDesc.MaxLength = 30
                ' A read-only column rejects changes to rows already in the table, but it can
                ' still take a value on a new detached row or when data is loaded.
                Me.columnTranCount.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCountTranByVoucherIDRow() As pLorvoVexPositionTrnCountTranByVoucherIDRow
                Return CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by NewRow for every new row, which is what makes the casts in Item, the
                ' add helpers and the event overrides hold.
                Return New pLorvoVexPositionTrnCountTranByVoucherIDRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so that arrays and internal
                ' lookups use it.
                Return GetType(pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangedEvent) Is Nothing) Then
                    ' e.Action tells the handler what caused the event, such as Add, Change,
                    ' Commit or Rollback.
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanged(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanging(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of inline schema
                ' elements, none included.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCountTranByVoucherIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is compared against schemas already in xs for the same target
                ' namespace, so that several table types of this DataSet do not each add another
                ' copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each existing schema is
                        ' then written into s2 for a byte-level comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate schema is written, so
                            ' bytes from the previous candidate cannot affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte loop at once; only streams of equal
                            ' length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance their streams. For example, with two
                                ' 1200-byte streams that first differ at byte 37, the loop stops
                                ' with s1.Position at 38, not 1200, so the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the bytes compared equal, so the
                                ' schema is treated as already present and the type is returned
                                ' without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the loop returns early, finishes without
                        ' a match or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no existing schema matched, so
                ' the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Builds this table with its name, creating the columns in InitClass between BeginInit
            ''' and EndInit in the same way as the first table's public constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_SELDALIXGenerateTrnClientAvailableHolding"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Restores the serialized columns and rows through the base, then lets InitVars
                ' re-bind the column fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the stored column object instead of looking it up by name on each
                    ' call; it reflects whatever InitClass or InitVars last bound.
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    ' Same field-backed pattern as client_codeColumn, for the branch column.
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the fund_id column field bound during construction or by InitVars.
                    Return Me.columnfund_id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dividend_instructionColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the dividend_instruction column field; it is Nothing when InitVars
                    ' did not find that column by name.
                    Return Me.columndividend_instruction
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
