' Defines part of a typed DataSet with two strongly typed tables. The first table holds rows of
' twelve columns whose schema comes from InitClass, with a composite primary key of EOMDate and
' qFundCode, and it offers typed add, find, remove and clone operations. Row change notifications
' go through overrides that call the base handler first and then raise a typed event.
' GetTypedTableSchema gives the XML serializer a schema type and makes sure the owning DataSet's
' schema is in the schema set exactly once. The second table has constructors, a column accessor,
' a row indexer and typed change events. Option Strict Off permits implicit narrowing conversions
' throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            Inherits TypedTableBase(Of pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, only when at least one handler is
            ''' attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built typed row, usually one from
            ''' NewpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow. DataRowCollection.Add throws
            ''' if the row belongs to another table, if another row has the same EOMDate and
            ''' qFundCode, or if a non-nullable column is still DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The parameters are positional, so their
            ''' order must match the column order set up in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal WrapFeeRate As Double, ByVal WrapFeePayDate As Date, ByVal WrapFeePayFlag As String, ByVal WrapFeePostDate As Date, ByVal qAgentCode As String, ByVal FullSetOff As Short, ByVal WrapFeeSetOffBal As Decimal, ByVal WrapFeeTax As Decimal) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
                Dim rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow = CType(Me.NewRow, pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
                ' ItemArray is assigned by position, so element 0 goes to EOMDate, element 1 to
                ' qFundCode, and so on through element 11 to WrapFeeTax. Adding or reordering a
                ' column in InitClass without changing this array shifts every later value into
                ' the wrong column.
                Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, WrapFee, WrapFeeRate, WrapFeePayDate, WrapFeePayFlag, WrapFeePostDate, qAgentCode, FullSetOff, WrapFeeSetOffBal, WrapFeeTax}
                rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
                ' Constraint checks run here, not when ItemArray is set. A duplicate key or an
                ' over-length string such as a 16-character qFundCode makes the add fail, and the
                ' row stays detached.
                Me.Rows.Add(rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
                Return rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key set by Constraint1. The key values must be
            ''' given in key order, EOMDate first and qFundCode second. Returns Nothing when no row
            ''' matches, so callers must test the result before using it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
                Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable)
                ' Rebinds the typed column fields to the clone's own columns by name. Without
                ' this, the column properties would keep pointing at column objects of the source
                ' table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnWrapFee = MyBase.Columns("WrapFee")
                Me.columnWrapFeeRate = MyBase.Columns("WrapFeeRate")
                Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
                Me.columnWrapFeePayFlag = MyBase.Columns("WrapFeePayFlag")
                Me.columnWrapFeePostDate = MyBase.Columns("WrapFeePostDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnFullSetOff = MyBase.Columns("FullSetOff")
                Me.columnWrapFeeSetOffBal = MyBase.Columns("WrapFeeSetOffBal")
                Me.columnWrapFeeTax = MyBase.Columns("WrapFeeTax")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFee)
                Me.columnWrapFeeRate = New DataColumn("WrapFeeRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeRate)
                Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePayDate)
                Me.columnWrapFeePayFlag = New DataColumn("WrapFeePayFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePayFlag)
                Me.columnWrapFeePostDate = New DataColumn("WrapFeePostDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePostDate)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnFullSetOff = New DataColumn("FullSetOff", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFullSetOff)
                Me.columnWrapFeeSetOffBal = New DataColumn("WrapFeeSetOffBal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeSetOffBal)
                Me.columnWrapFeeTax = New DataColumn("WrapFeeTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeTax)
                ' The True argument makes this unique constraint the table's primary key.
                ' Uniqueness is checked on the pair, so the same qFundCode can appear on many
                ' EOMDate values but only once per date, which is what FindByEOMDateqFundCode
                ' depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
                Me.columnEOMDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a string longer than 15 characters to qFundCode throws, instead of
                ' being cut short. The same holds for the other MaxLength limits: 3 for
                ' FundCurrency, 17 for WrapFeePayFlag and 15 for qAgentCode.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundCurrency.AllowDBNull = false
                Me.columnFundCurrency.MaxLength = 3
                Me.columnWrapFee.AllowDBNull = false
                Me.columnWrapFeeRate.AllowDBNull = false
                Me.columnWrapFeePayDate.AllowDBNull = false
                ' WrapFeePayFlag is the one column of the twelve that is not marked AllowDBNull =
                ' false, so code reading it must allow for DBNull. It is also read-only, which
                ' limits changing its value through the row.
                Me.columnWrapFeePayFlag.ReadOnly = true
                Me.columnWrapFeePayFlag.MaxLength = 17
                Me.columnWrapFeePostDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnFullSetOff.AllowDBNull = false
                Me.columnWrapFeeSetOffBal.AllowDBNull = false
                Me.columnWrapFeeTax.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow() As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
                Return CType(Me.NewRow,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' typed handlers do. The Nothing check skips building event arguments when no
                ' typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same ordering as OnRowChanged, but fired before the change is committed to the
                ' row. An exception from a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fired after a row is marked deleted. The row object is still passed to handlers,
                ' but its current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fired before the delete, so handlers can still read the row's values or throw to
                ' stop it.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Another schema with the same target namespace may already be in the set, for
                ' example one added when a second table of this DataSet was serialized. Adding it
                ' again would duplicate the definitions, so the existing ones are compared byte by
                ' byte first.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate. Truncating it to zero first stops
                            ' bytes from a longer earlier schema from lingering past the end of a
                            ' shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length match is only a quick filter. For example, two 1,200-byte
                            ' schemas still go through the byte loop, while 1,200 bytes against
                            ' 1,180 bytes is rejected at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                ' Reads both streams in step and stops at the first differing
                                ' byte. Because ReadByte moves the position before the comparison
                                ' ends, s1.Position equals s1.Length afterwards only if every byte
                                ' matched or only the last byte differed.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without adding dsSchema again.
                                    Return type
                                End If
                            End If
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema for the namespace was byte-identical, including
                ' when the namespace was not present at all.
                xs.Add(dsSchema)
                Return type
            End Function
            
        End Class
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spAutoWrapFeeSetOffDataTable
            Inherits TypedTableBase(Of spAutoWrapFeeSetOffRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spAutoWrapFeeSetOff"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and the setting is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As DataColumn
                Get
                    ' Returns the column object bound by InitClass or InitVars, and Nothing if no
                    ' column of that name existed when InitVars ran.
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spAutoWrapFeeSetOffRow
                Get
                    ' The index is zero-based over Rows in collection order. An index outside 0 to
                    ' Count − 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),spAutoWrapFeeSetOffRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table. Handlers receive the typed row and
            ''' the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoWrapFeeSetOffRowChanging As spAutoWrapFeeSetOffRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change has been applied to a row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoWrapFeeSetOffRowChanged As spAutoWrapFeeSetOffRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while the row's values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoWrapFeeSetOffRowDeleting As spAutoWrapFeeSetOffRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
