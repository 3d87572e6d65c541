' Defines two strongly typed tables inside the dsCALSAVOGeneral DataSet. The first holds a
' Parameter text and a Sequence number for each Task_ID and Report_ID pair. The second holds
' per-user task settings keyed by User_ID and Task_ID, where Task_ID is numbered automatically
' downward from -1. In each table, InitClass creates the columns, limits and primary key, and
' InitVars later rebinds the cached column fields by name on clones and deserialized copies.
' NewRowFromBuilder makes every new row the typed row class, and GetTypedTableSchema registers the
' DataSet's XML schema with a caller's schema set only when no byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _CollateParamDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamRow)
            
            ''' <summary>
            ''' Builds a row from the four values and appends it. ItemArray assigns by position, so
            ''' the array must follow the column order set in InitClass: Task_ID, Report_ID,
            ''' Parameter, Sequence. Adding the same Task_ID and Report_ID pair twice, for example
            ''' (7, "R1") both times, makes the second Rows.Add throw a ConstraintException from the
            ''' primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamRow(ByVal Task_ID As Integer, ByVal Report_ID As String, ByVal Parameter As String, ByVal Sequence As Integer) As _CollateParamRow
                Dim row_CollateParamRow As _CollateParamRow = CType(Me.NewRow,_CollateParamRow)
                Dim columnValuesArray() As Object = New Object() {Task_ID, Report_ID, Parameter, Sequence}
                ' Values are converted to each column's type and checked against MaxLength when
                ' they are assigned here, so a Report_ID longer than 50 characters fails before
                ' the row reaches Rows.
                row_CollateParamRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamRow)
                Return row_CollateParamRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key set in InitClass, so the key array must keep the
            ''' Task_ID, Report_ID order. When no row matches, Find returns Nothing and the cast
            ''' passes Nothing back to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTask_IDReport_ID(ByVal Task_ID As Integer, ByVal Report_ID As String) As _CollateParamRow
                Return CType(Me.Rows.Find(New Object() {Task_ID, Report_ID}),_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies only the schema, into a new instance made through
            ''' CreateInstance. InitVars then points the copy's column fields at the copy's own
            ''' columns, so its typed accessors do not reach back into the source table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _CollateParamDataTable = CType(MyBase.Clone,_CollateParamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations that need a fresh table, such as Clone, create this typed class
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _CollateParamDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by name. The names must match those used in
            ''' InitClass; a missing name leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnReport_ID = MyBase.Columns("Report_ID")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnSequence = MyBase.Columns("Sequence")
            End Sub
            
            ''' <summary>
            ''' Creates the four columns in the order that ItemArray positions depend on, then makes
            ''' Task_ID plus Report_ID the primary key. All four columns reject nulls, so a row
            ''' needs every value before it can be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnReport_ID = New Global.System.Data.DataColumn("Report_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReport_ID)
                Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                ' The final argument True makes this constraint the table's primary key, which
                ' Rows.Find and FindByTask_IDReport_ID rely on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("_CollateParamKey1", New Global.System.Data.DataColumn() {Me.columnTask_ID, Me.columnReport_ID}, true))
                Me.columnTask_ID.AllowDBNull = false
                Me.columnReport_ID.AllowDBNull = false
                Me.columnReport_ID.MaxLength = 50
                Me.columnParameter.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Parameter has no practical length limit.
                ' Report_ID, by contrast, is capped at 50 characters.
                Me.columnParameter.MaxLength = 2147483647
                Me.columnSequence.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until it is
            ''' passed to Rows.Add, and every column must be filled first because none accepts
            ''' nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamRow() As _CollateParamRow
                Return CType(Me.NewRow,_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why the CType casts to _CollateParamRow in this
            ''' class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _CollateParamRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the typed base table which row class its rows use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain DataTable RowChanged subscribers are notified
            ''' before the typed event. The typed event carries the same row, cast to
            ''' _CollateParamRow, and the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _CollateParamRowChanged(Me,New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. A handler that throws makes the exception
            ''' propagate out of the operation that changed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _CollateParamRowChanging(Me,New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. The row is still the same object and is passed
            ''' with its action, as in the other events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _CollateParamRowDeleted(Me,New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, after the base handler runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _CollateParamRowDeleting(Me,New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection, rather than only marking it Deleted
            ''' as DataRow.Delete would, so no pending deletion is left in the table's change
            ''' tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_CollateParamRow(ByVal row As _CollateParamRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for serializing this table. The type's content is a
            ''' sequence: any number of XML Schema elements, then one diffgram element, both
            ''' validated laxly. Fixed attributes record the DataSet namespace and the table type
            ''' name. As a side effect, the whole DataSet schema is added to xs unless xs already
            ''' holds an identical copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new, empty dsCALSAVOGeneral instance is used only to read its namespace and
                ' its serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchemaAny way of saying the element may repeat
                ' without a bound.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default, makes the diffgram element
                ' required exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_CollateParamDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set may already hold schemas under the same target namespace. Each one is
                ' serialized and compared byte for byte with the DataSet schema, and the method
                ' returns early when one matches, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate is rewritten
                        ' into s2 on every pass of the loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 keeps bytes from the previous candidate out of the next
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The lengths are compared first, which skips the byte loop cheaply.
                            ' For example, a 1200-byte s1 against a 1180-byte candidate moves
                            ' straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has an empty body because its condition does the work:
                                ' it reads one byte from each stream together and stops at the end
                                ' of s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the existing
                                ' schema is reused and the type is returned without calling
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop or an exception escapes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them compared equal.
                ' The DataSet schema is then added, and the same type is returned as in the early
                ' exit.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _CollateParamSettingDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamSettingRow)
            
            ''' <summary>
            ''' These column fields are set by InitClass and reset by InitVars; the typed column
            ''' properties return them.
            ''' </summary>
            Private columnUser_ID As Global.System.Data.DataColumn
            
            Private columnTask_ID As Global.System.Data.DataColumn
            
            Private columnTaskName As Global.System.Data.DataColumn
            
            Private columnParameter As Global.System.Data.DataColumn
            
            Private columnType As Global.System.Data.DataColumn
            
            Private columnSubSearchInfo As Global.System.Data.DataColumn
            
            Private columnDefValue As Global.System.Data.DataColumn
            
            Private columnArrCaption As Global.System.Data.DataColumn
            
            Private columnMailGroup As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table "_CollateParamSetting" and runs InitClass between BeginInit and
            ''' EndInit, so the columns and the primary key are set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_CollateParamSetting"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the name, prefix and capacity of an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only where the source table differs from its own DataSet;
            ''' otherwise this table keeps inheriting them. table.DataSet must not be Nothing, or
            ''' the comparison just below fails. This constructor does not call InitClass, so it
            ''' adds no columns itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The two locales are compared by their string names, not as objects.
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
            ''' The base constructor restores the columns and rows from the serialized data.
            ''' InitVars then binds the cached fields to those restored columns, because InitClass
            ''' does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields. They are Nothing on any table where
            ''' InitVars could not find a column of that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUser_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Task_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTask_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaskNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaskName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParameter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubSearchInfoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubSearchInfo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArrCaptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArrCaption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property
            
            ''' <summary>
            ''' This is the same as Rows.Count, so it includes rows marked Deleted that are still in
            ''' the collection until changes are accepted.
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
            ''' Returns a row by its position in Rows, cast to the typed row. An index outside 0 to
            ''' Count-1 throws from Rows(index).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamSettingRow
                Get
                    Return CType(Me.Rows(index),_CollateParamSettingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed event declarations whose handlers receive the row as _CollateParamSettingRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanging As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowChanged As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleting As _CollateParamSettingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamSettingRowDeleted As _CollateParamSettingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built. It should come from New_CollateParamSettingRow and
            ''' be detached; a row that already belongs to a table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Has no Task_ID parameter, because that column is auto-numbered. The first row added
            ''' this way gets -1, the next -2, and so on. A duplicate User_ID and Task_ID pair, or a
            ''' value over its MaxLength, makes the add fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamSettingRow(ByVal User_ID As String, ByVal TaskName As String, ByVal Parameter As String, ByVal Type As String, ByVal SubSearchInfo As String, ByVal DefValue As String, ByVal ArrCaption As String, ByVal MailGroup As String) As _CollateParamSettingRow
                Dim row_CollateParamSettingRow As _CollateParamSettingRow = CType(Me.NewRow,_CollateParamSettingRow)
                ' Nothing in the second slot makes ItemArray take the next auto-increment value
                ' for Task_ID. Any other argument passed as Nothing leaves its column null, which
                ' Rows.Add rejects because each of those columns disallows nulls.
                Dim columnValuesArray() As Object = New Object() {User_ID, Nothing, TaskName, Parameter, Type, SubSearchInfo, DefValue, ArrCaption, MailGroup}
                row_CollateParamSettingRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_CollateParamSettingRow)
                Return row_CollateParamSettingRow
            End Function
            
            ''' <summary>
            ''' The key array follows the primary key order of User_ID, then Task_ID. The method
            ''' returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByUser_IDTask_ID(ByVal User_ID As String, ByVal Task_ID As Integer) As _CollateParamSettingRow
                Return CType(Me.Rows.Find(New Object() {User_ID, Task_ID}),_CollateParamSettingRow)
            End Function
            
            ''' <summary>
            ''' InitVars rebinds the copy's column fields to the copy's own columns, as in the other
            ''' table's Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _CollateParamSettingDataTable = CType(MyBase.Clone,_CollateParamSettingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base-class cloning and copying produce this typed table rather than a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _CollateParamSettingDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds all nine column fields by name after cloning or deserialization. The names
            ''' must match those used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnUser_ID = MyBase.Columns("User_ID")
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnTaskName = MyBase.Columns("TaskName")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnType = MyBase.Columns("Type")
                Me.columnSubSearchInfo = MyBase.Columns("SubSearchInfo")
                Me.columnDefValue = MyBase.Columns("DefValue")
                Me.columnArrCaption = MyBase.Columns("ArrCaption")
                Me.columnMailGroup = MyBase.Columns("MailGroup")
            End Sub
            
            ''' <summary>
            ''' Creates nine columns in the order that Add_CollateParamSettingRow's value array
            ''' follows, then makes User_ID plus Task_ID the primary key. Every column rejects
            ''' nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUser_ID)
                Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTask_ID)
                Me.columnTaskName = New Global.System.Data.DataColumn("TaskName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaskName)
                Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParameter)
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnSubSearchInfo = New Global.System.Data.DataColumn("SubSearchInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubSearchInfo)
                Me.columnDefValue = New Global.System.Data.DataColumn("DefValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefValue)
                Me.columnArrCaption = New Global.System.Data.DataColumn("ArrCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArrCaption)
                Me.columnMailGroup = New Global.System.Data.DataColumn("MailGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUser_ID, Me.columnTask_ID}, true))
                Me.columnUser_ID.AllowDBNull = false
                ' User_ID accepts at most 10 characters; longer values are rejected when they are
                ' assigned.
                Me.columnUser_ID.MaxLength = 10
                Me.columnTask_ID.AutoIncrement = true
                ' The seed and step of -1 number locally created rows -1, -2, -3, and so on, which
                ' do not overlap positive Task_ID values.
                Me.columnTask_ID.AutoIncrementSeed = -1
                Me.columnTask_ID.AutoIncrementStep = -1
                Me.columnTask_ID.AllowDBNull = false
                ' Once a row is in the table, ReadOnly stops Task_ID from being reassigned through
                ' the row.
                Me.columnTask_ID.ReadOnly = true
                Me.columnTaskName.AllowDBNull = false
                Me.columnTaskName.MaxLength = 50
                Me.columnParameter.AllowDBNull = false
                Me.columnParameter.MaxLength = 2147483647
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 2147483647
                Me.columnSubSearchInfo.AllowDBNull = false
                Me.columnSubSearchInfo.MaxLength = 2147483647
                Me.columnDefValue.AllowDBNull = false
                Me.columnDefValue.MaxLength = 2147483647
                Me.columnArrCaption.AllowDBNull = false
                Me.columnArrCaption.MaxLength = 2147483647
                Me.columnMailGroup.AllowDBNull = false
                Me.columnMailGroup.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it must be filled and passed to
            ''' Add_CollateParamSettingRow or Rows.Add before it becomes part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_CollateParamSettingRow() As _CollateParamSettingRow
                Return CType(Me.NewRow,_CollateParamSettingRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, so every row the table creates is a
            ''' _CollateParamSettingRow and the casts in Item and Find succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _CollateParamSettingRow(builder)
            End Function
            
        End Class
        
    End Class
    
End Namespace
