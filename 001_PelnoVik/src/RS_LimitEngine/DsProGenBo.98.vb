' Defines strongly typed DataTable classes nested inside the DsProGenBo DataSet. The first table
' holds one row per value date, external fund code and external stock code. Each row pairs those
' Ext codes with qFundCode, qStockCode and qCPCode and a decimal ExtUFV. InitClass builds its
' columns and composite primary key at construction, InitVars rebinds the cached column fields
' after cloning or deserialization, rows are added, found and removed through the Rows collection,
' and base row notifications are forwarded as typed events. GetTypedTableSchema supplies the XML
' schema type and adds the DataSet's schema to a schema set only once. The second table exposes
' the columns of a NAV and TWRR history table through typed accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting with the row cast to the typed row class, before the row
            ''' is marked deleted, so handlers still see its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is in the deleted state; reading its current
            ''' values then throws, so handlers needing the data should use the Deleting event or
            ''' the original row version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewBoAAAPHMTempTrnRow on this table. Rows.Add throws if the
            ''' row belongs to another table, has a null in a required column, or repeats an
            ''' existing ValueDate plus ExtFundCode plus ExtStockCode key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns it, so callers need not go
            ''' through NewBoAAAPHMTempTrnRow and the row overload themselves.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
                Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
                ' The array order must match the column order built in InitClass: ValueDate,
                ' ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV. Reordering
                ' either the parameters or the columns silently puts values into the wrong
                ' columns, or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
                ' ItemArray assigns all values at once to the detached row. A value that does not
                ' convert to its column type, or a string longer than its column's MaxLength,
                ' throws here before the row is ever added.
                rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
                ' The key check happens at this step. For example, a first row for a given date
                ' with fund F1 and stock S1 is accepted. A second row for the same date, F1 and S1
                ' throws a ConstraintException even if its q codes differ, and the first row stays
                ' unchanged.
                Me.Rows.Add(rowBoAAAPHMTempTrnRow)
                Return rowBoAAAPHMTempTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
                ' Rows.Find depends on the primary key that InitClass sets through the unique
                ' constraint, and the key values must follow the key column order. It returns
                ' Nothing when no row matches, and CType passes that Nothing through, so callers
                ' must test for it.
                Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema without the data and obtains the new table
                ' through CreateInstance. InitVars then points the copy's cached column fields at
                ' the copy's own columns, looked up by name, so typed accessors on the clone refer
                ' to the clone's columns.
                Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a fresh table of the same kind, for
                ' example while cloning or copying, so the copies stay of this typed class rather
                ' than plain DataTable.
                Return New BoAAAPHMTempTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                ' Passing true makes this three-column unique constraint the table's primary key,
                ' which Rows.Find needs. Uniqueness applies to the combination only, so the same
                ' fund and stock codes on two different value dates are allowed.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
                ' Every column rejects DBNull and none has a default value. A row from NewRow that
                ' is added without setting all seven columns fails with a null-value error.
                Me.columnValueDate.AllowDBNull = false
                Me.columnExtFundCode.AllowDBNull = false
                ' MaxLength limits string values to 50 characters for both Ext codes and
                ' qStockCode, 15 for qFundCode and 20 for qCPCode. For example, assigning a
                ' 16-character qFundCode throws at the point of assignment.
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.AllowDBNull = false
                Me.columnExtStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnExtUFV.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
                Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoAAAPHMTempTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAPHMTempTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum
                ' occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of one, so exactly one diffgram element is
                ' expected after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the same target namespace, each is
                ' written out and compared byte for byte with this DataSet's schema. An identical
                ' match returns early so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 for each candidate keeps bytes from a previous, longer
                            ' schema from staying at the end and spoiling the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match cheaply, so the byte loop runs only
                            ' for same-sized outputs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test and the loop stops at the
                                ' first mismatch or at the end of s1. For example, with two
                                ' 1200-byte outputs that differ at the 300th byte, the loop exits
                                ' with s1 at position 300, which is not 1200, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. Returning
                                ' inside the Try still runs the Finally block.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both memory streams on every exit path, including the early
                        ' Return and any exception thrown while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from the set, or when none of the schemas
                ' under that namespace matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' Sets the table name first, then builds the columns between BeginInit and EndInit so
            ''' the schema setup is processed as one initialization batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexNavTwrrHst"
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
                ' Locales are compared by their ToString culture names rather than by reference.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns a cached DataColumn field for use with row indexers,
            ''' Select filters, sorting or expressions. A field that was never bound by InitClass or
            ''' InitVars makes its accessor return Nothing rather than throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' LastValueDate sits alongside ValueDate, and the LV-prefixed NAV and Capital
            ''' accessors further down follow the same pairing with NAV and Capital.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccMVColumn() As DataColumn
                Get
                    Return Me.columnAccMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncomeWDLColumn() As DataColumn
                Get
                    Return Me.columnIncomeWDL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVNAVColumn() As DataColumn
                Get
                    Return Me.columnLVNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVCapitalColumn() As DataColumn
                Get
                    Return Me.columnLVCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRColumn() As DataColumn
                Get
                    Return Me.columnTWRR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRColumn() As DataColumn
                Get
                    Return Me.columnNetTWRR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpensesColumn() As DataColumn
                Get
                    Return Me.columnExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ImpExpColumn() As DataColumn
                Get
                    Return Me.columnImpExp
                End Get
            End Property
            
            ''' <summary>
            ''' The EAV, BAV, CAV and DAV groups each repeat the same four-column pattern of a base
            ''' column followed by its VG, Lst and TWRRPrice columns. Any change to one group's
            ''' column names has to be matched in InitClass and InitVars as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVColumn() As DataColumn
                Get
                    Return Me.columnEAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EVGColumn() As DataColumn
                Get
                    Return Me.columnEVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVLstColumn() As DataColumn
                Get
                    Return Me.columnEAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnEAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVColumn() As DataColumn
                Get
                    Return Me.columnBAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BVGColumn() As DataColumn
                Get
                    Return Me.columnBVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVLstColumn() As DataColumn
                Get
                    Return Me.columnBAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnBAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVColumn() As DataColumn
                Get
                    Return Me.columnCAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CVGColumn() As DataColumn
                Get
                    Return Me.columnCVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVLstColumn() As DataColumn
                Get
                    Return Me.columnCAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnCAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVColumn() As DataColumn
                Get
                    Return Me.columnDAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DVGColumn() As DataColumn
                Get
                    Return Me.columnDVG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVLstColumn() As DataColumn
                Get
                    Return Me.columnDAVLst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnDAVTWRRPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRPriceColumn() As DataColumn
                Get
                    Return Me.columnNetTWRRPrice
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is the last column accessor and closes the column list for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
