' Two typed tables of the dsCALSAVOAccounting DataSet are defined here: one keyed by EOMDate and
' qFundCode with twelve wrap fee accrual columns, and one exposing a MinRollDate column. For the
' first table, InitClass creates the columns and the composite primary key, and the typed Add,
' Find and Remove members wrap the Rows collection and depend on that column order and key. Its
' DataTable row-event overrides call the base handler first and then raise typed events carrying
' the cast row. GetTypedTableSchema supplies an XML schema for the table and registers the DataSet
' schema in the caller's set only when an identical one is not already there. The second table's
' constructors either build a fresh table inside BeginInit/EndInit, copy naming and locale
' settings from an existing table, or restore one from serialization.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base deletion has run, so handlers receive a row
        ''' already marked Deleted whose current values can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            ' The row must have been created by this table, for example through
            ' NewpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow. Adding it enforces the
            ' primary key and the non-null rules, so a second row with the same EOMDate and
            ' qFundCode pair raises a ConstraintException and is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal WrapFeeRate As Double, ByVal WrapFeePayDate As Date, ByVal WrapFeePayFlag As String, ByVal WrapFeePostDate As Date, ByVal qAgentCode As String, ByVal FullSetOff As Short, ByVal WrapFeeSetOffBal As Decimal, ByVal WrapFeeTax As Decimal) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            Dim rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow = CType(Me.NewRow,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            ' The array order must match the column order set up in InitClass, because ItemArray
            ' assigns by position: the first value goes to EOMDate, the second to qFundCode, and
            ' so on through WrapFeeTax as the twelfth.
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, WrapFee, WrapFeeRate, WrapFeePayDate, WrapFeePayFlag, WrapFeePostDate, qAgentCode, FullSetOff, WrapFeeSetOffBal, WrapFeeTax}
            ' Values are checked against each column as they are assigned. For example, a
            ' qFundCode of 16 characters exceeds the MaxLength of 15 and raises an
            ' ArgumentException before the row reaches the table.
            rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
            ' The row joins the table only here, so the duplicate-key check against existing rows
            ' happens at this point rather than at ItemArray assignment.
            Me.Rows.Add(rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            Return rowpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            ' Find searches the primary key that InitClass declares, so the key values must be
            ' passed in key order, EOMDate first and then qFundCode. If no row matches the pair,
            ' the result is Nothing, and callers must test for that before reading fields.
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure without rows, but the typed column fields of the
            ' copy must be rebound to the copy's own columns. Without InitVars, accessors on the
            ' clone could refer to the wrong columns.
            Dim cln As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base DataTable routines that need a fresh empty table call this method, so they
            ' produce this typed class instead of a plain DataTable.
            Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name in the existing Columns collection, so a
            ' column that is renamed or missing leaves its field Nothing instead of failing here.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are appended in a fixed order, and that order is the positional layout used
            ' by ItemArray in the typed Add overload. Reordering these lines would silently shift
            ' values between columns.
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnWrapFee = New Global.System.Data.DataColumn("WrapFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnWrapFeeRate = New Global.System.Data.DataColumn("WrapFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeRate)
            Me.columnWrapFeePayDate = New Global.System.Data.DataColumn("WrapFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            Me.columnWrapFeePayFlag = New Global.System.Data.DataColumn("WrapFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayFlag)
            Me.columnWrapFeePostDate = New Global.System.Data.DataColumn("WrapFeePostDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePostDate)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnFullSetOff = New Global.System.Data.DataColumn("FullSetOff", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullSetOff)
            Me.columnWrapFeeSetOffBal = New Global.System.Data.DataColumn("WrapFeeSetOffBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeSetOffBal)
            Me.columnWrapFeeTax = New Global.System.Data.DataColumn("WrapFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeTax)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' both rejects duplicate EOMDate and qFundCode pairs and enables Rows.Find in
            ' FindByEOMDateqFundCode.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' For example, a fund code of up to 15 characters is accepted, while one of 16
            ' characters is rejected when it is assigned.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            ' FundCurrency holds at most three characters, so a three-letter code fits and a
            ' four-character value is rejected.
            Me.columnFundCurrency.MaxLength = 3
            Me.columnWrapFee.AllowDBNull = false
            Me.columnWrapFeeRate.AllowDBNull = false
            Me.columnWrapFeePayDate.AllowDBNull = false
            ' WrapFeePayFlag is read-only and is the only one of the twelve columns not marked
            ' non-null, so it may hold DBNull, and other code cannot treat it as always set.
            Me.columnWrapFeePayFlag.ReadOnly = true
            Me.columnWrapFeePayFlag.MaxLength = 17
            Me.columnWrapFeePostDate.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnFullSetOff.AllowDBNull = false
            Me.columnWrapFeeSetOffBal.AllowDBNull = false
            Me.columnWrapFeeTax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow() As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            ' NewRow returns a detached row carrying column defaults. It becomes part of the table
            ' only when passed to the Add overload that takes a row.
            Return CType(Me.NewRow,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override lets NewRow build the typed row class, so the cast in the typed NewRow
            ' method always succeeds.
            Return New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, keeping row creation consistent with
            ' NewRowFromBuilder.
            Return GetType(pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable RowChanged subscribers are notified
            ' before the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event arguments are allocated only when at least one handler is attached.
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so typed handlers see the row's proposed state
            ' alongside e.Action.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked Deleted, so typed handlers can still read
            ' its current values, which is no longer possible in OnRowDeleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow)
            ' Remove drops the row from the collection outright instead of marking it Deleted, so
            ' change tracking keeps no record of it for a later update pass.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the table's XML schema type as a sequence of two wildcard elements plus two
            ' fixed attributes that identify the DataSet namespace and the table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, and
            ' Lax processing validates them only where a matching schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is the form DataSet row data takes when serialized.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema must be present in the caller's schema set, but adding a
            ' second identical copy under the same target namespace is avoided by the comparison
            ' below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Every schema already registered under the same target namespace is
                    ' serialized and compared byte for byte with the DataSet schema.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second buffer is emptied before each candidate, so leftover bytes
                        ' from an earlier schema never affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, and only same-length
                        ' candidates are read byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' end of s1 or at the first differing byte. For example, with two
                            ' 100-byte streams that differ at the fortieth byte, the loop stops
                            ' with s1.Position at 40.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' another copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path, including the early return of
                    ' a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no registered schema matched or the namespace was absent from the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spAutoWrapFeeSetOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of spAutoWrapFeeSetOffRow)
        
        ''' <summary>
        ''' Holds the table's MinRollDate column and is returned by MinRollDateColumn.
        ''' </summary>
        Private columnMinRollDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spAutoWrapFeeSetOff"
            ' InitClass runs between BeginInit and EndInit, so column and constraint setup
            ' completes as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. When they match, this table keeps following whichever DataSet
            ' later holds it.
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
            ' The base constructor restores the table from serialized data first, so InitVars runs
            ' against the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinRollDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As spAutoWrapFeeSetOffRow
            Get
                ' An index outside zero to Count minus one raises an IndexOutOfRangeException, and
                ' a row marked Deleted is still returned at its position.
                Return CType(Me.Rows(index),spAutoWrapFeeSetOffRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the table's RowChanging notification, whose handlers receive the
        ''' row as spAutoWrapFeeSetOffRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowChanging As spAutoWrapFeeSetOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowChanged As spAutoWrapFeeSetOffRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, whose handlers receive the row while its values are
        ''' still readable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowDeleting As spAutoWrapFeeSetOffRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
