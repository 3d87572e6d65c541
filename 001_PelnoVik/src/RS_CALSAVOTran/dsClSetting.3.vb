' Supplies typed tables nested in the dsClSetting data set: the XML schema hook for
' _SettingDataTable, the whole single-column sp_GetWorkDayDataTable, and the constructors and
' accessors of fn_CheckGenWrapFeeDateDataTable. A table's constructors, Clone and deserialization
' path bind its private column fields to columns in its Columns collection. Rows are created
' through NewRowFromBuilder, so the typed casts in Item and the Add methods succeed. Base
' row-change notifications are raised again as typed events. Each GetTypedTableSchema describes
' its table as an XML schema type and adds the owning data set's schema to the caller's set unless
' a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsClSetting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _SettingDataTable
            Inherits Global.System.Data.TypedTableBase(Of _SettingRow)
            
            ''' <summary>
            ''' Builds the schema type that XML serialization uses for this table: any number of
            ''' inline XSD elements followed by one DiffGram element, with fixed attributes that
            ''' name the data set namespace and the table type. Registering the data set's full
            ''' schema in xs is a side effect. Callers receive only the complex type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary dsClSetting instance supplies the namespace for the fixed attribute
                ' and the full data set schema that is written out below.
                Dim ds As dsClSetting = New dsClSetting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses maxOccurs="unbounded",
                ' so any number of inline schema elements may come before the data.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts it unchecked otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram
                ' element after the inline schemas.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Because this is a fixed value, a document whose namespace attribute differs from
                ' the data set's Namespace does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_SettingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the same
                ' target namespace; otherwise execution falls through to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is serialized once into s1. Each existing schema is
                        ' then serialized into s2, so the two are compared as bytes rather than as
                        ' object graphs.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each write, so bytes from a longer
                            ' earlier schema cannot remain behind a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be equal, so the byte loop runs
                            ' only for same-length candidates. For example, 4210 bytes against
                            ' 4198 bytes moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty body is intended. The condition reads one byte from
                                ' each stream per pass and stops at the first unequal pair or when
                                ' s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as finding the same schema already
                                ' in xs. The type is returned without adding dsSchema a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams, whether the method returns
                        ' early from inside the loop or falls through to the Add.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace or none matched byte for
                ' byte. Only then is dsSchema added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed table whose rows hold a single read-only Date column, WorkDay. XmlSchemaProvider
        ''' makes XML serialization ask the shared GetTypedTableSchema below for the schema instead
        ''' of inferring one from the class.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GetWorkDayDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetWorkDayRow)
            
            ''' <summary>
            ''' InitClass sets this field for new tables, and InitVars sets it after cloning or
            ''' deserialization. WorkDayColumn returns it as is, so it stays Nothing until one of
            ''' them has run.
            ''' </summary>
            Private columnWorkDay As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the WorkDay column is added while
            ''' the table is in initialization mode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetWorkDay"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty table that takes over another table's name, prefix and minimum
            ''' capacity. CaseSensitive, Locale and Namespace are copied only where the source
            ''' overrides its data set's value, so settings it does not override keep following the
            ''' data set this table joins. The source must belong to a data set, because each
            ''' comparison reads table.DataSet. No columns or rows are copied and InitClass does not
            ''' run, so columnWorkDay stays unset until InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString. Two separate CultureInfo
                ' objects for "en-US" therefore count as equal, and nothing is copied.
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
            ''' Deserialization constructor. The base restores columns and rows from info, then
            ''' InitVars binds columnWorkDay to the restored WorkDay column by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WorkDayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWorkDay
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted, which stay in the collection until
            ''' AcceptChanges.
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
            ''' The cast holds for rows this table creates, because NewRowFromBuilder makes each of
            ''' them an sp_GetWorkDayRow. An index outside 0 to Count-1 raises the row collection's
            ''' out-of-range exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetWorkDayRow
                Get
                    Return CType(Me.Rows(index),sp_GetWorkDayRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted notifications. They are raised from the matching On overrides further
            ''' down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWorkDayRowChanging As sp_GetWorkDayRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWorkDayRowChanged As sp_GetWorkDayRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWorkDayRowDeleting As sp_GetWorkDayRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWorkDayRowDeleted As sp_GetWorkDayRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to a table, so rows passed here are
            ''' expected to come from Newsp_GetWorkDayRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetWorkDayRow(ByVal row As sp_GetWorkDayRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' ItemArray assigns values by column position, so the single value lands in WorkDay.
            ''' It is set while the row is still detached, because the column rejects changes once
            ''' the row is in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetWorkDayRow(ByVal WorkDay As Date) As sp_GetWorkDayRow
                Dim rowsp_GetWorkDayRow As sp_GetWorkDayRow = CType(Me.NewRow,sp_GetWorkDayRow)
                Dim columnValuesArray() As Object = New Object() {WorkDay}
                rowsp_GetWorkDayRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetWorkDayRow)
                Return rowsp_GetWorkDayRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the structure.
                ' InitVars then ensures that WorkDayColumn on the clone returns a column of the
                ' clone itself.
                Dim cln As sp_GetWorkDayDataTable = CType(MyBase.Clone,sp_GetWorkDayDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here keeps copies made by the base class typed, which
                ' the cast in Clone relies on.
                Return New sp_GetWorkDayDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The column is found by name, so the field becomes Nothing if no column is called
                ' "WorkDay". This name must match the one used in InitClass.
                Me.columnWorkDay = MyBase.Columns("WorkDay")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Date column with no default expression, written to XML as an element. It becomes
                ' read-only only after it has been added to Columns.
                Me.columnWorkDay = New Global.System.Data.DataColumn("WorkDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWorkDay)
                Me.columnWorkDay.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetWorkDayRow() As sp_GetWorkDayRow
                ' Returns a detached row whose WorkDay has not been set. The row joins the table
                ' only when passed to Addsp_GetWorkDayRow.
                Return CType(Me.NewRow,sp_GetWorkDayRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this method, which is why every row the table creates is
                ' an sp_GetWorkDayRow.
                Return New sp_GetWorkDayRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds arrays of rows,
                ' matching the type NewRowFromBuilder creates.
                Return GetType(sp_GetWorkDayRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first, then the typed event. The test on the hidden event
                ' field skips building event arguments when nobody has subscribed. The three
                ' overrides below follow the same pattern.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetWorkDayRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWorkDayRowChanged(Me, New sp_GetWorkDayRowChangeEvent(CType(e.Row,sp_GetWorkDayRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetWorkDayRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWorkDayRowChanging(Me, New sp_GetWorkDayRowChangeEvent(CType(e.Row,sp_GetWorkDayRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetWorkDayRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWorkDayRowDeleted(Me, New sp_GetWorkDayRowChangeEvent(CType(e.Row,sp_GetWorkDayRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetWorkDayRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWorkDayRowDeleting(Me, New sp_GetWorkDayRowChangeEvent(CType(e.Row,sp_GetWorkDayRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ''' deletion is left for AcceptChanges or a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetWorkDayRow(ByVal row As sp_GetWorkDayRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Built the same way as the _SettingDataTable version, except that tableTypeName is
            ''' fixed to "sp_GetWorkDayDataTable". The shared data set schema is again added to xs
            ''' only when no byte-identical schema exists for its namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsClSetting = New dsClSetting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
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
                attribute2.FixedValue = "sp_GetWorkDayDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' Each schema under the namespace is tried in turn, and the first
                        ' byte-identical one ends the search with an early return.
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fn_CheckGenWrapFeeDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of fn_CheckGenWrapFeeDateRow)
            
            ''' <summary>
            ''' Sets the table name "fn_CheckGenWrapFeeDate" first, then runs InitClass between
            ''' BeginInit and EndInit, in the same order as the sp_GetWorkDayDataTable constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_CheckGenWrapFeeDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Uses the same copying rule as the sp_GetWorkDayDataTable counterpart. Only settings
            ''' that differ from the source's data set are copied, and the source table must belong
            ''' to a data set.
            ''' </summary>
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
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the columns and rows, then InitVars
            ''' binds the typed column field to the restored CheckWrapDate column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the columnCheckWrapDate field as it was bound during this table's
            ''' initialization, without looking the column up again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckWrapDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckWrapDate
                End Get
            End Property
            
            ''' <summary>
            ''' Like the WorkDay table's Count, this includes rows marked Deleted that have not yet
            ''' been accepted.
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
            ''' The cast expects every row in Rows to be an fn_CheckGenWrapFeeDateRow. Indexes
            ''' outside 0 to Count-1 raise the row collection's exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_CheckGenWrapFeeDateRow
                Get
                    Return CType(Me.Rows(index),fn_CheckGenWrapFeeDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging notification for this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_CheckGenWrapFeeDateRowChanging As fn_CheckGenWrapFeeDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
