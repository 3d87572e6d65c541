' Gives the DsProGenBo dataset two typed tables whose rows are always their own row classes, so
' callers get typed access instead of casting DataRow objects. The
' sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate table defines no columns, and its
' members manage rows, clones, change events and the XML schema it exposes.
' FENNODEX_AIMS_NAVDataTable declares three columns in InitClass and keeps them in fields that
' InitVars rebinds by name after cloning or deserialization. Both tables override the row factory,
' so Item and the New/Add helpers can cast rows safely. Each row event override calls the base
' first and then raises a typed event, but only when a handler is attached.
#Region "StyleCop Suppression - generated code"

Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Addsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            ' Builds an empty row and appends it at once. The row comes from NewRow, so
            ' NewRowFromBuilder makes it the typed row class and the cast cannot fail.
            Dim rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow = CType(Me.NewRow,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            ' This is a zero-length array, because the table has no columns to fill (InitClass and
            ' InitVars are empty). Setting ItemArray to it changes no values.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            Return rowsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance built by CreateInstance. InitVars
            ' is run for consistency with the other table, but here it is empty and has nothing to
            ' rebind.
            Dim cln As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable = CType(MyBase.Clone,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and other base-class copying call this, so copies stay this typed class rather
            ' than a plain DataTable.
            Return New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable()
        End Function
        
        ''' <summary>
        ''' This table holds no column fields, so there is nothing to look up again after Clone or
        ''' deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' No columns are declared, so rows of this table carry no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Return CType(Me.NewRow,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates goes through here, which keeps the casts in the Add/New
            ' helpers and the event overrides valid.
            Return New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it creates typed row arrays for this
            ' table.
            Return GetType(sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the event's backing field first means the typed event-args object is
            ' allocated only when someone has subscribed. The base call above raises the untyped
            ' RowChanged event before the typed one.
            If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanged(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern as OnRowChanged. An exception thrown by a handler of this changing
            ' event propagates back into the row change that triggered it.
            If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChanging(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raises the typed Deleted event after the base class's own notification, and only
            ' when a handler is attached.
            If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleted(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raises the typed Deleting event before the row is deleted, after the base class has
            ' raised its untyped counterpart.
            If (Not (Me.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowDeleting(Me, New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent(CType(e.Row,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow)
            ' Rows.Remove takes the row out of the collection at once, unlike row.Delete, which
            ' only marks it deleted. A removed row is therefore not seen later as a pending
            ' deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table. It is a sequence
            ' of two lax wildcards plus two fixed attributes that identify the dataset namespace
            ' and this table type. The dataset's own schema is added to xs only when no matching
            ' copy is already there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema;
            ' it holds no data.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' allowing an inline schema to precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is where the table's row data is carried.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas under the same target namespace, each one is compared
            ' with dsSchema by its serialized bytes to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1. Every candidate is then written into
                    ' s2, which is reused for each comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 before each candidate so that bytes left from the previous
                        ' schema cannot change its length or content.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most candidates cheaply. For example,
                        ' 812 bytes against 790 skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal pair or at
                            ' the end of s1. The check below treats reaching the end of s1 as a
                            ' match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged, because an equivalent schema
                                ' is already registered.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for that namespace or no candidate matched, so the
            ' dataset schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FENNODEX_AIMS_NAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_NAVRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built and reset by InitVars
        ''' after Clone or deserialization. The typed properties and the row class read through
        ''' these fields.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before creating columns. InitClass runs between BeginInit and
        ''' EndInit, so the column setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FENNODEX_AIMS_NAV"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, prefix and capacity from another table. CaseSensitive, Locale and
        ''' Namespace are copied only where the source differs from its own dataset, so otherwise
        ''' the value follows whatever dataset this table joins. table.DataSet is dereferenced, so
        ''' the source must belong to a dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object reference.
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
        ''' The base constructor restores columns and rows from the serialized data, but InitClass
        ''' does not run on this path. InitVars then binds the column fields to the restored columns
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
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
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted but not yet
                ' accepted. It is hidden from designers by the Browsable(false) attribute.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_NAVRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection. The cast always
                ' succeeds because NewRowFromBuilder creates every row.
                Return CType(Me.Rows(index),FENNODEX_AIMS_NAVRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow* overrides below and carry the typed row along
        ''' with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_NAVRowChanging As FENNODEX_AIMS_NAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_NAVRowChanged As FENNODEX_AIMS_NAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_NAVRowDeleting As FENNODEX_AIMS_NAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_NAVRowDeleted As FENNODEX_AIMS_NAVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFENNODEX_AIMS_NAVRow(ByVal row As FENNODEX_AIMS_NAVRow)
            ' The row must come from NewFENNODEX_AIMS_NAVRow on this table. A row that already
            ' belongs to a table cannot be added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFENNODEX_AIMS_NAVRow(ByVal qFundCode As String, ByVal NAV As Decimal, ByVal FundCurrency As String) As FENNODEX_AIMS_NAVRow
            ' Builds and appends a row in one call. The values are placed by position, so the
            ' array order must match the column order in InitClass: qFundCode, NAV, FundCurrency.
            Dim rowFENNODEX_AIMS_NAVRow As FENNODEX_AIMS_NAVRow = CType(Me.NewRow,FENNODEX_AIMS_NAVRow)
            ' qFundCode cannot be null, so a Nothing code makes the add fail. A Nothing NAV
            ' arrives as 0 because Decimal is a value type. FundCurrency may be null.
            Dim columnValuesArray() As Object = New Object() {qFundCode, NAV, FundCurrency}
            rowFENNODEX_AIMS_NAVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFENNODEX_AIMS_NAVRow)
            Return rowFENNODEX_AIMS_NAVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ' then points the three fields at the copy's columns, looked up by name, so the copy's
            ' typed properties use its own columns.
            Dim cln As FENNODEX_AIMS_NAVDataTable = CType(MyBase.Clone,FENNODEX_AIMS_NAVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FENNODEX_AIMS_NAVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up columns by name, so renaming a column in InitClass means changing this
            ' lookup too; an unknown name yields Nothing. The order of these lines does not matter
            ' here, unlike InitClass.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column order set here defines the positions that AddFENNODEX_AIMS_NAVRow fills
            ' from its value array.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            ' qFundCode and NAV must have a value, while FundCurrency may be DBNull.
            Me.columnqFundCode.AllowDBNull = false
            ' String length limits are enforced when a value is set. A 16-character fund code, or
            ' a four-letter currency such as "EURO" against the limit of 3, is rejected with an
            ' exception.
            Me.columnqFundCode.MaxLength = 15
            Me.columnNAV.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFENNODEX_AIMS_NAVRow() As FENNODEX_AIMS_NAVRow
            ' Returns a detached typed row with the column defaults. It joins the table only when
            ' passed to AddFENNODEX_AIMS_NAVRow, and its required fields must be set before then.
            Return CType(Me.NewRow,FENNODEX_AIMS_NAVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures that every row this table creates is a FENNODEX_AIMS_NAVRow, which the casts
            ' in Item, NewFENNODEX_AIMS_NAVRow and AddFENNODEX_AIMS_NAVRow rely on.
            Return New FENNODEX_AIMS_NAVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table for its typed row arrays.
            Return GetType(FENNODEX_AIMS_NAVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first, then the typed event is raised only if a handler is
            ' attached, which avoids creating event args for no listener.
            If (Not (Me.FENNODEX_AIMS_NAVRowChangedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_NAVRowChanged(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Handlers of this changing event run before the change is committed, so an exception
            ' they throw aborts the change.
            If (Not (Me.FENNODEX_AIMS_NAVRowChangingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_NAVRowChanging(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Runs after the row has been marked deleted. The typed row passed on still identifies
            ' which row went away.
            If (Not (Me.FENNODEX_AIMS_NAVRowDeletedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_NAVRowDeleted(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raises the typed Deleting event before the row is marked deleted, after the base
            ' class has raised its untyped counterpart.
            If (Not (Me.FENNODEX_AIMS_NAVRowDeletingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_NAVRowDeleting(Me, New FENNODEX_AIMS_NAVRowChangeEvent(CType(e.Row,FENNODEX_AIMS_NAVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFENNODEX_AIMS_NAVRow(ByVal row As FENNODEX_AIMS_NAVRow)
            ' Removes the row from the table outright rather than marking it deleted. The row must
            ' belong to this table.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
#End Region
