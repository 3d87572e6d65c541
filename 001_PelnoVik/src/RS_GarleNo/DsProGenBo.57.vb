' Defines part of a typed ADO.NET DataSet: a shared schema provider for the position table type,
' and a full typed DataTable whose rows hold a trial-balance date, GL and short GL codes, fund and
' currency codes, and debit, credit, service and GST amounts. The table builds its nine columns
' and its key in InitClass, and InitVars rebinds the cached column fields whenever the columns
' come from elsewhere (cloning or deserialization). Rows are created through NewRowFromBuilder, so
' every row in the table is the typed row class that the indexer, the add, find and remove helpers
' and the typed events cast to. The schema provider builds an XML schema type for the table and
' registers the DataSet's schema in the caller's set unless an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' Gives XML serialization the schema type for this table. The type's content is any
            ''' number of XML Schema elements followed by one diffgram element, and it carries two
            ''' fixed attributes naming the DataSet namespace and the table type. As a side effect
            ''' the DataSet's own schema is added to xs, unless xs already holds a schema for that
            ''' namespace whose written bytes match it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DataSet instance is built only to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets zero or more schema elements
                ' appear, which is how XmlSchemaAny expresses an unbounded count.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 requires the diffgram element. MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties any instance document to this DataSet's namespace, so a
                ' reader can match the table to the right DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstExtHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is fetched here because the code below either finds it
                ' already in xs or adds it. Both paths return the same type object.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the target namespace is already registered.
                ' Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate in the same
                        ' namespace is then written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so truncating it first keeps bytes
                            ' from the previous schema from lingering past the new content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal. This avoids reading past the end of
                            ' the shorter stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions are rewound above, and the loop reads one byte
                                ' from each stream per pass, stopping when s1 is exhausted or a
                                ' pair differs. For two 100-byte streams that agree everywhere,
                                ' the loop ends with s1.Position at 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the schema is
                                ' already present. The type is returned without adding a second
                                ' copy, which xs could reject as a duplicate.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both memory streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases the streams whether the loop returns early,
                        ' finishes without a match, or a Write call throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema for the namespace exists, or when none of the
                ' existing ones matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Inherits TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            
            ''' <summary>
            ''' The column fields are filled by InitClass for a new table and by InitVars after
            ''' cloning or deserialization. The typed column properties return them as they stand.
            ''' </summary>
            Private columnTBDate As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnShortGL As DataColumn
            
            Private columnDebitAmt As DataColumn
            
            Private columnCreditAmt As DataColumn
            
            Private columnServAmt As DataColumn
            
            Private columnGSTAmt As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexDailyTrialBalanceMstGetGST"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names as strings rather than as objects. A
                ' different culture instance with the same name counts as equal and is not copied.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    ' The column properties return the cached fields. If InitVars could not find a
                    ' column by name, the property returns Nothing.
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count includes every row in the Rows collection, including rows marked
                    ' Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table
                    ' the typed row class. An index outside zero to Count minus one raises the
                    ' Rows collection's own exception.
                    Return CType(Me.Rows(index),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the On* overrides below, each after the base
            ''' method has raised its untyped counterpart.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' The row must come from this table's NewRow (or
                ' NewpvLorvoVexDailyTrialBalanceMstGetGSTRow) and must not already be attached, or
                ' Rows.Add rejects it.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Builds a row from positional values and adds it in one step. Adding a second row
                ' with the same TBDate and GLCode, say the same date with GLCode "1000" twice,
                ' fails on the key constraint set in InitClass. A null string for any of the four
                ' text columns fails their AllowDBNull setting.
                Dim rowpvLorvoVexDailyTrialBalanceMstGetGSTRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow = CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt}
                rowpvLorvoVexDailyTrialBalanceMstGetGSTRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Return rowpvLorvoVexDailyTrialBalanceMstGetGSTRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Rows.Find searches the primary key, which InitClass makes TBDate then GLCode, so
                ' the array must list the values in that order. Nothing is returned when no row
                ' has that pair.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and then copies the columns.
                ' InitVars is required afterwards, because the copy's fields would otherwise still
                ' be Nothing rather than pointing at its own columns.
                Dim cln As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable = CType(MyBase.Clone,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance makes Clone and other base copies produce this typed
                ' table instead of a plain DataTable.
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, not position, so a table restored from another
                ' source binds correctly as long as the names match. A missing name leaves its
                ' field Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes the ItemArray order that
                ' AddpvLorvoVexDailyTrialBalanceMstGetGSTRow relies on.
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
                ' The final True makes this unique constraint the table's primary key on TBDate
                ' plus GLCode. Find relies on that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' Besides the two key columns, only the text columns and the debit and credit
                ' amounts are required. ServAmt and GSTAmt may hold DBNull.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' The MaxLength limits of 30, 15, 3 and 6 characters apply to GLCode, qFundCode,
                ' qCurrencyCode and ShortGL. Assigning a longer string to one of these columns is
                ' rejected by the DataColumn.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' ServAmt and GSTAmt are read-only, so once a row has been added their values
                ' cannot be changed through the row.
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexDailyTrialBalanceMstGetGSTRow() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' The row returned here is detached. It joins the table only when passed to the
                ' add method, and the key and required-column rules are checked then.
                Return CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this override, which is why every row the table creates is the
                ' typed row class that Item and the event casts expect.
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, which uses it when it needs the
                ' row type.
                Return GetType(pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so the untyped RowChanged handlers run before the
                ' typed event. The cast holds because all rows of this table are typed rows.
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing handlers run before the change is committed. An exception thrown from a
                ' typed or untyped handler here stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' On the Deleted notification the row is already marked Deleted. Handlers can
                ' still identify it through the typed event, but reading its current values will
                ' fail.
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting handlers see the row before it is marked Deleted, so its values can
                ' still be read here.
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Rows.Remove takes the row out of the collection at once instead of leaving it
                ' marked Deleted, so no pending deletion stays in the table for later processing.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
