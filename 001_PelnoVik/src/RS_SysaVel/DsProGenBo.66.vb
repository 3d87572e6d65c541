' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet: the closing members
' of one table (typed row events, row removal and an XML schema provider), and a complete table
' with four required string columns keyed on qBankAccNo. Constructors build the columns through
' InitClass, while deserialization and Clone rebind the cached column fields by name through
' InitVars. Every base row notification passes through an OnRow* override that runs the base
' handler first and then raises the matching typed event only when a handler is attached.
' GetTypedTableSchema gives XML serialization the table's type and adds the DataSet schema to the
' caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Calls the base first so ordinary RowChanging handlers run before the typed event;
            ''' the typed args are built only when a handler is attached, and the CType cast expects
            ''' every row in this table to be the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for RowDeleted: base notification first, then the typed event only when
            ''' someone listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for RowDeleting, raised before the row is marked deleted, so handlers
            ''' still see its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection rather than only marking it Deleted,
            ''' so no pending deletion is kept for a later update; use the row's Delete method when
            ''' a deletion must be recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, so XmlSerializer calls it to get the XML type
            ''' of the table; it returns that type and, as a side effect, makes sure the DataSet
            ''' schema is in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and serializable
                ' schema; no data of the caller's DataSet is involved.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits any number of XML Schema elements (the inline schema);
                ' Decimal.MaxValue as MaxOccurs stands for unbounded, and Lax validates only what
                ' can be resolved.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one diffgram element, since MinOccurs is 1
                ' and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the DataSet namespace and the table's class name so a
                ' reader can tell which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMstNProdDetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for the same target
                ' namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory streams so they can be compared byte by
                    ' byte rather than by object identity.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so each candidate schema is written into a
                            ' clean stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot be identical, so the byte loop runs only when
                            ' lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances while bytes agree; it stops at the first mismatch or
                                ' when s1 is exhausted, and since lengths are equal s2 cannot run
                                ' out first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so an
                                ' identical schema is already in xs and nothing is added. Example:
                                ' two 500-byte schemas differing at byte 120 leave s1 at position
                                ' 120, not 500, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally runs on the early Return as well as on exceptions, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them is
                ' byte-identical, so the DataSet schema is added once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            
            ''' <summary>
            ''' Cached column reference, set by InitClass for new tables and by InitVars after
            ''' deserialization or Clone; qBankAccNoColumn returns it.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass; BeginInit and EndInit bracket the column and
            ''' constraint setup so the table is initialised as one unit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table settings, not columns or rows, and does not call InitClass, so the
            ''' column fields stay Nothing. table.DataSet must not be Nothing, as each comparison
            ''' reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value; otherwise this table keeps following whatever its own
                ' DataSet sets.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, i.e. by culture name, not by object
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
            ''' The base constructor restores columns and rows from the serialized data; InitVars
            ''' then points the cached fields at those restored columns instead of creating new
            ''' ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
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
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids; it returns Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws, and the row is
            ''' cast to the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow* overrides below
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built with NewaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow; the row
            ''' must be detached and belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go into ItemArray by position, so the parameter order must match the column
            ''' order set up in InitClass. Example: ("A1", "F1", "USD", "C1") fills qBankAccNo,
            ''' qFundCode, qCurrencyCode, qCPCode in that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal qBankAccNo As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
                Dim rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, qFundCode, qCurrencyCode, qCPCode}
                rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the constraints: a qBankAccNo already in the table throws a
                ' ConstraintException and the row is not added.
                Me.Rows.Add(rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
                Return rowaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key, which InitClass sets to qBankAccNo; it returns
            ''' Nothing when no row has that value, and matching follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure without rows and builds the copy through
            ''' CreateInstance; InitVars then looks the columns up by name in the copy so its column
            ''' properties return the copy's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed table class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name; a name that is not present yields Nothing, so the
            ''' matching column property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            ''' <summary>
            ''' Column order here fixes the ItemArray positions used by the four-value Add overload;
            ''' changing it changes which parameter lands in which column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Passing True makes this UniqueConstraint the table's primary key on qBankAccNo,
                ' which FindByqBankAccNo depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
                ' qBankAccNo must be non-null and unique, matching the key constraint above.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' MaxLength applies to String columns: assigning a longer value raises an
                ' ArgumentException, e.g. a four-character qCurrencyCode against its limit of 3.
                Me.columnqBankAccNo.MaxLength = 20
                ' All four columns disallow DBNull, so a row missing any value is refused when it
                ' is added to the table.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Creates a row with this table's schema that stays detached until it is added, so
            ''' constraints are checked only at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow() As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
                ' The row is detached until it is passed to
                ' AddaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is the typed row class
            ''' that the CType casts elsewhere rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged notification first, then the typed Changed event only when a handler
            ''' is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanged(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowChanging notification first, then the typed Changing event, raised before
            ''' the change is committed to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChanging(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowDeleted notification first, then the typed Deleted event only when a handler
            ''' is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleted(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowDeleting notification first, then the typed Deleting event, while the row
            ''' still holds its values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowDeleting(Me, New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it Deleted, so no
            ''' deletion is kept for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
