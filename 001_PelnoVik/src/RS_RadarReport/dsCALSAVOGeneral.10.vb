' Holds part of the dsCALSAVOGeneral typed DataSet: DataTable classes that store their own row
' classes, cast rows to those classes and re-raise the base row events as typed events. The
' constructors shown set the table name and wrap InitClass in BeginInit/EndInit, while Clone and
' the serialization constructor call InitVars afterwards so column fields are set on the new
' instance. NewRow goes through the NewRowFromBuilder override, which is why the typed New…Row and
' Add…Row methods can cast its result. For XML serialization, GetTypedTableSchema describes a
' table as a complex type of lax wildcards plus two fixed attributes. It also registers the
' dataset's schema in the caller's schema set unless the comparison finds it already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _CollateParamSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of _CollateParamSettingRow)
        
        ''' <summary>
        ''' Reports _CollateParamSettingRow as the row class, the same class that the typed events
        ''' and the Remove method below cast to and accept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_CollateParamSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the plain RowChanged event see the change
            ' before the typed subscribers do. The CType cast assumes every row in this table is a
            ' _CollateParamSettingRow.
            MyBase.OnRowChanged(e)
            RaiseEvent _CollateParamSettingRowChanged(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' If a handler of the base RowChanging event throws, the exception leaves this method
            ' before the typed Changing event is raised, so typed listeners never see that change.
            MyBase.OnRowChanging(e)
            RaiseEvent _CollateParamSettingRowChanging(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is deleted. The row is still passed to listeners, but its
            ' current values are no longer readable once it is in the Deleted state.
            MyBase.OnRowDeleted(e)
            RaiseEvent _CollateParamSettingRowDeleted(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read, so typed listeners
            ' can inspect the row before it goes.
            MyBase.OnRowDeleting(e)
            RaiseEvent _CollateParamSettingRowDeleting(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
            ' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ' Deleted, so no pending delete is kept for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type is built here, but it is only a description. The dataset schema
            ' that it depends on is what gets added to xs further down.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none. Lax processing validates them only when a matching declaration is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the diffgram namespace. MaxOccurs is
            ' not set, so it keeps its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fresh dsCALSAVOGeneral is built only to read its namespace and schema. The fixed
            ' attribute ties the table type to that namespace.
            attribute1.FixedValue = ds.Namespace
            ' Both attributes carry fixed values, so a reader can match serialized data to this
            ' dataset namespace and this table class.
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_CollateParamSettingDataTable"
            ' This is the class name used as the table-type marker in the schema, which differs
            ' from the TableName the table uses at run time.
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable produces the whole dataset's schema. Its TargetNamespace
            ' decides whether xs might already hold an equal schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already has schemas under the same target namespace is a byte
            ' comparison needed. Otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, then reused against every
                    ' candidate schema in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so bytes from an
                        ' earlier, longer candidate cannot remain at its end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate with a different byte length is skipped without scanning,
                        ' and the loop moves on to the next schema in the namespace.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass calls ReadByte on both streams, so they advance together.
                            ' For two equal 3-byte streams, three pairs are read, s1.Position
                            ' reaches 3, and the loop ends because the position equals the length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema, so xs does not receive a second copy under
                            ' the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the loop returns early,
                    ' runs out of candidates, or a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate scanned through to the end. xs
            ' then gets the dataset schema that the wildcards rely on.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class sp_CollateParamInsertUpdateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CollateParamInsertUpdateRow)
        
        ''' <summary>
        ''' Creates the table with the fixed name "sp_CollateParamInsertUpdate". Because InitClass
        ''' is empty, the table has no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_CollateParamInsertUpdate"
            ' BeginInit/EndInit bracket InitClass, so any schema set up there is applied as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read directly, so the source table must belong to a DataSet;
            ' otherwise a NullReferenceException is thrown.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, two CultureInfo objects
            ' for the same culture count as equal even if they are different instances.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' After the base class restores the serialized state, InitVars runs so the column
            ' fields match the restored table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every row in Rows, including rows marked Deleted that have not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CollateParamInsertUpdateRow
            Get
                ' The cast relies on NewRowFromBuilder creating typed rows. An index outside 0 to
                ' Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),sp_CollateParamInsertUpdateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This and the three events below are raised by the OnRow… overrides, after the base class
        ''' has raised its own untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_CollateParamInsertUpdateRowChanging As sp_CollateParamInsertUpdateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_CollateParamInsertUpdateRowChanged As sp_CollateParamInsertUpdateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_CollateParamInsertUpdateRowDeleting As sp_CollateParamInsertUpdateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_CollateParamInsertUpdateRowDeleted As sp_CollateParamInsertUpdateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_CollateParamInsertUpdateRow(ByVal row As sp_CollateParamInsertUpdateRow)
            ' Rows.Add throws if the row already belongs to a table, including this one.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_CollateParamInsertUpdateRow() As sp_CollateParamInsertUpdateRow
            Dim rowsp_CollateParamInsertUpdateRow As sp_CollateParamInsertUpdateRow = CType(Me.NewRow,sp_CollateParamInsertUpdateRow)
            ' New Object(-1) {} is a zero-length array, which matches this table's zero columns,
            ' so assigning it to ItemArray sets no values.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_CollateParamInsertUpdateRow.ItemArray = columnValuesArray
            ' The row is added right away, so the Changing and Changed events fire during this
            ' call, before the caller receives the row.
            Me.Rows.Add(rowsp_CollateParamInsertUpdateRow)
            Return rowsp_CollateParamInsertUpdateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to this
            ' class succeeds. InitVars then sets the copy's own column fields.
            Dim cln As sp_CollateParamInsertUpdateDataTable = CType(MyBase.Clone,sp_CollateParamInsertUpdateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this class here is what lets Clone and the other base-class copy routines
            ' produce typed tables instead of plain DataTables.
            Return New sp_CollateParamInsertUpdateDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars is empty because this table declares no column fields to set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_CollateParamInsertUpdateRow() As sp_CollateParamInsertUpdateRow
            ' NewRow creates a detached row through NewRowFromBuilder. The caller must still add
            ' it with Addsp_CollateParamInsertUpdateRow.
            Return CType(Me.NewRow,sp_CollateParamInsertUpdateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the base class creates for this table is built here, which makes the casts
            ' elsewhere in the class hold.
            Return New sp_CollateParamInsertUpdateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_CollateParamInsertUpdateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Like the other table, the base event goes out first and the typed event second, and
            ' both receive the same row and action.
            RaiseEvent sp_CollateParamInsertUpdateRowChanged(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A handler of the base RowChanging event that throws will stop the typed Changing
            ' event from being raised.
            RaiseEvent sp_CollateParamInsertUpdateRowChanging(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row passed to listeners is already in the Deleted state, so its current values
            ' cannot be read.
            RaiseEvent sp_CollateParamInsertUpdateRowDeleted(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Listeners are notified while the row's values are still readable, before it is
            ' marked deleted.
            RaiseEvent sp_CollateParamInsertUpdateRowDeleting(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_CollateParamInsertUpdateRow(ByVal row As sp_CollateParamInsertUpdateRow)
            ' The row is removed outright rather than left marked for deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
            attribute2.FixedValue = "sp_CollateParamInsertUpdateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Although this method belongs to a table, the schema it produces covers the whole
            ' dsCALSAVOGeneral dataset.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas returns every schema under the namespace, and each one is
                    ' compared in turn until one scans to the end.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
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
            ' The dataset schema is added only when the namespace was missing from xs or no
            ' candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOSqlEnqCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSqlEnqCalsavoRow)
        
        ''' <summary>
        ''' This field and the seven below each hold a DataColumn reference for this table, so typed
        ''' members can reach a column without looking it up by name.
        ''' </summary>
        Private columnqEnqScriptID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnEnqSelect As Global.System.Data.DataColumn
        
        Private columnEnqCondition As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnPivotGridLayout As Global.System.Data.DataColumn
        
        Private columnStoreProcParams As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "aaDORDAVIOSqlEnqCalsavo" and builds its schema through InitClass
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOSqlEnqCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This and the three events below give subscribers typed versions of the table's row
        ''' Changing, Changed, Deleting and Deleted events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSqlEnqCalsavoRowChanging As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSqlEnqCalsavoRowChanged As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSqlEnqCalsavoRowDeleting As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSqlEnqCalsavoRowDeleted As aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
