' Defines two typed tables nested in the DsProGenBo DataSet, each exposing rows as its own row
' class and re-raising the base row events as typed events. The first table builds eleven columns
' in InitClass, makes TBDate plus GLCode its primary key, and publishes an XML schema type that
' adds the DataSet's schema to a schema set only when no byte-identical copy is there yet. The
' second table builds no columns but supplies the constructors, indexer, add, remove and clone
' members. In both tables, InitClass creates the columns when the table is first built, and
' InitVars later re-binds the column fields by name after cloning or deserialization, when the
' columns exist but the fields are still empty.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            
            ''' <summary>
            ''' Re-binds each column field to the column of the same name already in Columns, so
            ''' typed accessors work after the columns came from somewhere other than InitClass. A
            ''' name with no matching column leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names looked up here must match the names used in InitClass exactly, or the
                ' field stays unbound.
                Me.columnTBDate = Me.Columns("TBDate")
                Me.columnGLCode = Me.Columns("GLCode")
                Me.columnqFundCode = Me.Columns("qFundCode")
                Me.columnqCurrencyCode = Me.Columns("qCurrencyCode")
                Me.columnShortGL = Me.Columns("ShortGL")
                Me.columnqAssetAccType = Me.Columns("qAssetAccType")
                Me.columnDebitAmt = Me.Columns("DebitAmt")
                Me.columnCreditAmt = Me.Columns("CreditAmt")
                Me.columnBCC = Me.Columns("BCC")
                Me.columnDescription = Me.Columns("Description")
                Me.columnTotAmt = Me.Columns("TotAmt")
            End Sub
            
            ''' <summary>
            ''' Creates every column, adds the primary key, then applies the null and length rules.
            ''' The columns must be in Columns before the constraint is built over them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is written as a child element when the table goes to XML, and none
                ' has a computed expression.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                ' DebitAmt, CreditAmt and TotAmt are Decimal, so amounts keep exact base-10 values
                ' instead of binary floating-point values.
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnTotAmt = New Global.System.Data.DataColumn("TotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotAmt)
                ' The final True makes TBDate plus GLCode the primary key. For example, adding a
                ' second row with the same date and the same GLCode as an existing row raises a
                ' ConstraintException. The same date with a different GLCode is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                ' TBDate and GLCode are part of the key, so neither may be null.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' String limits are checked on assignment. Setting GLCode to a 31-character value
                ' raises an exception, and so does setting qCurrencyCode to a 4-character value.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                ' All columns except TotAmt reject DBNull, so a row must get a value for each of
                ' them before it can be added.
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                Me.columnBCC.AllowDBNull = false
                ' A limit of Integer.MaxValue places no practical cap on BCC's length.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 100
                ' TotAmt keeps the default that allows nulls. Once a row belongs to the table,
                ' writing TotAmt raises a ReadOnlyException.
                Me.columnTotAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder below, so the cast always gets the typed row.
            ''' The new row stays detached until it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, and it is what makes every row this table creates an
            ''' instance of the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it needs arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers of the untyped RowChanged event fire before
            ''' handlers of the typed event. The cast holds because every row is created by
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same ordering as above: the base RowChanging notification comes before the typed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row is deleted, with the typed notification after the base one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, with the typed notification after the base one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, so the removal is not kept
            ''' as a pending deletion for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the schema type used when this table is serialized through XmlSerializer.
            ''' The type accepts any number of elements from the XML Schema namespace followed by
            ''' exactly one element from the DataSet diffgram namespace. Two fixed attributes carry
            ''' the DataSet namespace and this table's type name. As a side effect, the DataSet
            ''' schema is added to xs unless an identical one is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is built only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the inline schema part be absent
                ' or repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means any XML instance must carry this exact namespace string in
                ' the attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema for the same target namespace is it worth
                ' comparing contents. Otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once. Each candidate is then written into
                        ' s2, which is reset to empty before each write, so candidates never mix.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first because schemas of different byte
                            ' lengths cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance their stream before the bytes are
                                ' compared. For example, with two 500-byte streams that first
                                ' differ at byte 10, the loop exits with Position at 10, so the
                                ' test below fails and the next candidate is tried. If all bytes
                                ' match, Position reaches 500 and equals Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early return above, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema exists for the namespace or none matched byte for byte.
                ' The DataSet schema is then added so the returned type can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_SYSAccCheckingToolDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
            
            ''' <summary>
            ''' The name is set before setup. BeginInit and EndInit wrap InitClass so the table is
            ''' finished as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_SYSAccCheckingTool"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, but only where they differ from its
            ''' DataSet's values, so matching settings keep following the DataSet. Table must belong
            ''' to a DataSet, because its DataSet properties are read without a check. No columns or
            ''' rows are copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two instances for the same culture
                ' count as equal.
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
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' re-binds the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from property browsers, and always equal to Rows.Count.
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
            ''' An index outside 0 to Count minus 1 makes Rows(index) raise an exception before the
            ''' cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SYSAccCheckingToolRow
                Get
                    Return CType(Me.Rows(index),sp_SYSAccCheckingToolRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowChanging As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowChanged As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowDeleting As sp_SYSAccCheckingToolRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SYSAccCheckingToolRowDeleted As sp_SYSAccCheckingToolRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by this table's NewRow. Adding a row that already belongs to a
            ''' table raises an exception from Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a typed row, assigns it an empty value array and adds it at once. The empty
            ''' array matches this table, which defines no columns, so every new row holds no
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
                Dim rowsp_SYSAccCheckingToolRow As sp_SYSAccCheckingToolRow = CType(Me.NewRow,sp_SYSAccCheckingToolRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_SYSAccCheckingToolRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_SYSAccCheckingToolRow)
                Return rowsp_SYSAccCheckingToolRow
            End Function
            
            ''' <summary>
            ''' The base Clone creates the copy through CreateInstance, which makes the cast
            ''' succeed. InitVars then binds the clone's own fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_SYSAccCheckingToolDataTable = CType(MyBase.Clone,sp_SYSAccCheckingToolDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and Copy so their copies are of this typed class rather than
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_SYSAccCheckingToolDataTable()
            End Function
            
            ''' <summary>
            ''' Has nothing to re-bind because InitClass adds no columns to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns, so the table has no schema of its own beyond its name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The cast holds because NewRowFromBuilder below always creates the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_SYSAccCheckingToolRow() As sp_SYSAccCheckingToolRow
                Return CType(Me.NewRow,sp_SYSAccCheckingToolRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is an instance of the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_SYSAccCheckingToolRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it needs arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_SYSAccCheckingToolRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so untyped RowChanged handlers fire before the typed
            ''' event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_SYSAccCheckingToolRowChanged(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The base RowChanging notification comes before the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_SYSAccCheckingToolRowChanging(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row is deleted, with the typed event raised after the base one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_SYSAccCheckingToolRowDeleted(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, with the typed event raised after the base one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_SYSAccCheckingToolRowDeleting(Me, New sp_SYSAccCheckingToolRowChangeEvent(CType(e.Row,sp_SYSAccCheckingToolRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection entirely rather than marking it Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_SYSAccCheckingToolRow(ByVal row As sp_SYSAccCheckingToolRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
