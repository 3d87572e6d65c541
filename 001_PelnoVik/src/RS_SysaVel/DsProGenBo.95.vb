' Two typed tables nested in the DsProGenBo DataSet. The first supplies an XML schema type for its
' table and makes sure the whole DataSet schema is registered, once, in the caller's schema set.
' The second holds trial balance rows in seven columns. Its constructor builds the columns in
' InitClass, InitVars re-finds them by name after a clone or deserialization, and typed add and
' remove helpers sit on top of the base Rows collection. It also re-raises the base DataTable row
' notifications as typed events, after the base handlers have run.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CheckPendingSettlementDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckPendingSettlementRow)
            
            ''' <summary>
            ''' Returns a complex type made of an open sequence of XML Schema elements, one required
            ''' diffgram element, and two fixed attributes naming the DataSet namespace and this
            ''' table type. As a side effect it adds the DataSet schema to xs, unless a
            ''' byte-for-byte equal copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The throwaway DataSet is used only to read its Namespace and its serializable
                ' schema, and no rows are ever added to it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard matches elements from the XML Schema namespace, such as an
                ' inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Zero to Decimal.MaxValue occurrences is how the schema object model writes
                ' maxOccurs as unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matched elements only where a schema for them is known
                ' and skips the rest.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard needs at least one occurrence and keeps the default
                ' maximum of one, so a payload must carry exactly one diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet namespace ties this table type to the
                ' DsProGenBo schema it came from.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckPendingSettlementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema is the full DataSet schema, not just this table, so every table sharing
                ' it relies on the single registration below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the same target
                ' namespace, because a namespace that isn't there yet can simply be added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once, and each candidate is
                        ' then serialized into s2 so both can be compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from staying at the tail and breaking the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match cheaply, so the byte loop only runs
                            ' for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or after the first test that compares unequal.
                                ' With two 200-byte streams that agree throughout, it runs 200
                                ' times and leaves s1.Position at 200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Finishing at the end of s1 counts as a match, so the schema is
                                ' already in xs.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips xs.Add, so the same DataSet schema is
                                    ' not added twice when several types ask for it.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every path, including the early
                        ' Return inside the loop and an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no candidate matched, and the
                ' type is returned only after the schema has been added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _SELDALIX_GenerateEODTrialBalanceDataTable
            Inherits Global.System.Data.TypedTableBase(Of _SELDALIX_GenerateEODTrialBalanceRow)
            
            ''' <summary>
            ''' These column fields are cached references into Columns. InitClass creates them for a
            ''' new table, and InitVars re-finds them by name when the table is a clone or was
            ''' deserialized.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnShortGL As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnDebitAmt As Global.System.Data.DataColumn
            
            Private columnCreditAmt As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name keeps its hyphen, while the .NET type name uses an underscore in
                ' its place.
                Me.TableName = "SELDALIX-GenerateEODTrialBalance"
                ' BeginInit and EndInit bracket the column setup so it counts as initialization
                ' rather than as a series of ordinary schema edits.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read without a check, so the source table must belong to a
                ' DataSet. A value is copied only when it differs from the DataSet's own, which
                ' leaves inherited settings unpinned.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than as objects.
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
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the typed fields at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows still in the Deleted state until changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _SELDALIX_GenerateEODTrialBalanceRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table
                    ' the typed row class, and an index outside the range throws from Rows.
                    Return CType(Me.Rows(index),_SELDALIX_GenerateEODTrialBalanceRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowChanging As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowChanged As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleting As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleted As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
                ' The row must come from this table, for example from
                ' New_SELDALIX_GenerateEODTrialBalanceRow, and must not already belong to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal qFundCode As String, ByVal qAssetAccType As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal Description As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As _SELDALIX_GenerateEODTrialBalanceRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim _SELDALIX_GenerateEODTrialBalanceRow1 As _SELDALIX_GenerateEODTrialBalanceRow = CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
                ' The values go in InitClass column order. Decimal parameters can't be Nothing,
                ' and Description is the one string that may be. A 16-character qFundCode breaks
                ' its MaxLength of 15 during the ItemArray assignment, so the method throws before
                ' the row is added.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qAssetAccType, qCurrencyCode, ShortGL, Description, DebitAmt, CreditAmt}
                _SELDALIX_GenerateEODTrialBalanceRow1.ItemArray = columnValuesArray
                ' Adding the row is where the AllowDBNull rules are enforced, so a Nothing value
                ' in a required string column fails here.
                Me.Rows.Add(_SELDALIX_GenerateEODTrialBalanceRow1)
                Return _SELDALIX_GenerateEODTrialBalanceRow1
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the column
                ' structure. InitVars then rebinds the copy's fields to the columns it actually
                ' holds, so its typed properties don't point at columns outside its own
                ' collection.
                Dim cln As _SELDALIX_GenerateEODTrialBalanceDataTable = CType(MyBase.Clone,_SELDALIX_GenerateEODTrialBalanceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same type, as
                ' in Clone and Copy.
                Return New _SELDALIX_GenerateEODTrialBalanceDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so renaming a column in InitClass without
                ' changing it here leaves that field Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these columns fixes the order of ItemArray and of the values passed
                ' to Add_SELDALIX_GenerateEODTrialBalanceRow.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                ' Six columns reject DBNull, and only Description accepts it. The MaxLength limits
                ' of 15, 3, 3, 6 and 500 characters are checked when a string value is assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDescription.MaxLength = 500
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' These extended properties are written out with the table's schema, and they
                ' record the names used for this table's generated members.
                Me.ExtendedProperties.Add("Generator_TableVarName", "_tableSELDALIX_GenerateEODTrialBalance")
                Me.ExtendedProperties.Add("Generator_UserTableName", "SELDALIX-GenerateEODTrialBalance")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_SELDALIX_GenerateEODTrialBalanceRow() As _SELDALIX_GenerateEODTrialBalanceRow
                ' The new row is detached and has its columns' default values, so it must still be
                ' passed to Add_SELDALIX_GenerateEODTrialBalanceRow to join the table.
                Return CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Overriding the row factory is what makes NewRow, Item and the event casts yield
                ' the typed row class.
                Return New _SELDALIX_GenerateEODTrialBalanceRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' GetRowType gives the base class the row type it uses when it builds typed row
                ' arrays, such as the results of Select.
                Return GetType(_SELDALIX_GenerateEODTrialBalanceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, and the typed event then wraps the same row, cast
                ' to the typed class, together with the same action.
                MyBase.OnRowChanged(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangedEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanged(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler of the Changing event that throws stops the pending change, because it
                ' runs before the base table commits it.
                MyBase.OnRowChanging(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangingEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanging(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleted(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row's state changes, while Deleted fires afterwards,
                ' once the row is already marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleting(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted, so no
                ' pending delete is left for change tracking.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
