' Holds two typed tables inside a DataSet, each with a single read-only Date column, "WeekDays" in
' one and "CashWeekDay" in the other, plus the schema hook that lets the tables be written as XML.
' InitClass creates the column when a table is built, and InitVars points the cached column field
' at an existing column after cloning or deserialization. Every typed row comes from
' NewRowFromBuilder, which is why the casts in Item, NewRow and the Add overloads succeed. The
' untyped DataTable row notifications are re-raised as typed events, and GetTypedTableSchema adds
' the DataSet schema to a schema set only once.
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
        
        Partial Public Class sp_GetWeekDaysDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetWeekDaysRow)
            
            ''' <summary>
            ''' The typed deletion events have a handler field that OnRowDeleting and OnRowDeleted
            ''' test before raising, so with no subscribers nothing is allocated or raised.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysRowDeleting As sp_GetWeekDaysRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysRowDeleted As sp_GetWeekDaysRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetWeekDaysRow(ByVal row As sp_GetWeekDaysRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetWeekDaysRow(ByVal WeekDays As Date) As sp_GetWeekDaysRow
                Dim rowsp_GetWeekDaysRow As sp_GetWeekDaysRow = CType(Me.NewRow,sp_GetWeekDaysRow)
                Dim columnValuesArray() As Object = New Object() {WeekDays}
                rowsp_GetWeekDaysRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetWeekDaysRow)
                Return rowsp_GetWeekDaysRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies only the schema into a new instance from CreateInstance.
                ' InitVars then re-points the clone's cached column field at the clone's own
                ' column, so its typed accessors never reach back into the source table.
                Dim cln As sp_GetWeekDaysDataTable = CType(MyBase.Clone,sp_GetWeekDaysDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetWeekDaysDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The column is found by name, and the DataColumnCollection string indexer returns
                ' Nothing when no column has that name. If a deserialized or cloned table lacks
                ' "WeekDays", the field silently becomes Nothing.
                Me.columnWeekDays = MyBase.Columns("WeekDays")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column holds Date values, has no expression, and is written as an XML
                ' element. ReadOnly is set only after the column is added.
                Me.columnWeekDays = New Global.System.Data.DataColumn("WeekDays", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeekDays)
                Me.columnWeekDays.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetWeekDaysRow() As sp_GetWeekDaysRow
                ' The row is created detached and is not in Rows until one of the Add overloads or
                ' Rows.Add is called.
                Return CType(Me.NewRow,sp_GetWeekDaysRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every new row, and this is the single point where typed
                ' rows are produced for this table.
                Return New sp_GetWeekDaysRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base class uses this type to build typed row arrays, for example from
                ' Select.
                Return GetType(sp_GetWeekDaysRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base notification runs first, so plain RowChanged subscribers see the change
                ' before typed ones do. The typed event is raised only when its handler field is
                ' set, and it passes e.Action through unchanged.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetWeekDaysRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysRowChanged(Me, New sp_GetWeekDaysRowChangeEvent(CType(e.Row,sp_GetWeekDaysRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The handlers run before the change is committed, so an exception thrown by a
                ' typed handler cancels the change, just as it would for the base RowChanging.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetWeekDaysRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysRowChanging(Me, New sp_GetWeekDaysRowChangeEvent(CType(e.Row,sp_GetWeekDaysRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After deletion the row's current values can no longer be read, so handlers
                ' should only use e.Action or the original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetWeekDaysRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysRowDeleted(Me, New sp_GetWeekDaysRowChangeEvent(CType(e.Row,sp_GetWeekDaysRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the row is marked deleted, so handlers can still read its
                ' values or throw to stop the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetWeekDaysRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysRowDeleting(Me, New sp_GetWeekDaysRowChangeEvent(CType(e.Row,sp_GetWeekDaysRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetWeekDaysRow(ByVal row As sp_GetWeekDaysRow)
                ' Rows.Remove deletes the row and accepts that change at once. The row leaves the
                ' table completely instead of remaining as a pending Deleted row.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The throwaway DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsClSetting = New dsClSetting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' maxOccurs.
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
                attribute2.FixedValue = "sp_GetWeekDaysDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the same target namespace, each one is
                ' serialized and compared byte for byte with the DataSet schema. This keeps an
                ' identical schema from being added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate, so leftover bytes from a longer
                            ' earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, because schemas of different sizes
                            ' can never match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until the end or the first
                                ' differing byte. Since the lengths are equal, s2 cannot run out
                                ' before s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding dsSchema, and the Finally block still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Because this runs on every exit path, including the early Return inside
                        ' the loop, the streams are closed even when writing a schema throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schemas exist for the namespace or none matched. For
                ' example, two candidates of 1200 and 1180 bytes against a 1200-byte DataSet
                ' schema that differ at byte 40 both fail, so dsSchema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetWeekDaysCashDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetWeekDaysCashRow)
            
            ''' <summary>
            ''' This caches the single column, set by InitClass or InitVars, so CashWeekDayColumn
            ''' avoids a name lookup.
            ''' </summary>
            Private columnCashWeekDay As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the column is built. BeginInit and EndInit bracket
                ' InitClass, so the column is added as one initialization step.
                Me.TableName = "sp_GetWeekDaysCash"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This copies table-level settings from another table without copying its columns.
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source table's DataSet, so values the source inherited stay inherited here.
                ' table.DataSet must not be Nothing, because it is read directly.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, meaning by culture name. For example, a
                ' table with "de-DE" in a DataSet with "en-US" gets "de-DE" copied.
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
                ' then binds the cached field to the restored "CashWeekDay" column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashWeekDayColumn() As Global.System.Data.DataColumn
                Get
                    ' This returns whatever InitClass or InitVars last stored, which can be
                    ' Nothing if a restored table had no column of that name.
                    Return Me.columnCashWeekDay
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is the same as Rows.Count. Hiding it from the property browser keeps it
                    ' out of designer grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetWeekDaysCashRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count - 1. The cast cannot
                    ' fail, because NewRowFromBuilder makes every row typed.
                    Return CType(Me.Rows(index),sp_GetWeekDaysCashRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed change and delete events are raised by the OnRow overrides below, and only
            ''' when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysCashRowChanging As sp_GetWeekDaysCashRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysCashRowChanged As sp_GetWeekDaysCashRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysCashRowDeleting As sp_GetWeekDaysCashRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetWeekDaysCashRowDeleted As sp_GetWeekDaysCashRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetWeekDaysCashRow(ByVal row As sp_GetWeekDaysCashRow)
                ' As with the weekday table, the row must be new from this table and not already
                ' attached anywhere.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetWeekDaysCashRow(ByVal CashWeekDay As Date) As sp_GetWeekDaysCashRow
                ' The single value fills the read-only column before the row is added. For
                ' example, passing a Date adds one row whose CashWeekDay holds that Date, and the
                ' value cannot be changed afterwards.
                Dim rowsp_GetWeekDaysCashRow As sp_GetWeekDaysCashRow = CType(Me.NewRow,sp_GetWeekDaysCashRow)
                Dim columnValuesArray() As Object = New Object() {CashWeekDay}
                rowsp_GetWeekDaysCashRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetWeekDaysCashRow)
                Return rowsp_GetWeekDaysCashRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars re-points the clone's cached column at its own "CashWeekDay" column
                ' instead of the one inherited from this table.
                Dim cln As sp_GetWeekDaysCashDataTable = CType(MyBase.Clone,sp_GetWeekDaysCashDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this. The public constructor runs InitClass, so the
                ' new instance already has its column.
                Return New sp_GetWeekDaysCashDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The name lookup returns Nothing when no "CashWeekDay" column exists, and that
                ' Nothing is then exposed through CashWeekDayColumn.
                Me.columnCashWeekDay = MyBase.Columns("CashWeekDay")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' This is the same layout as the weekday table: one Date element column, made
                ' read-only once it is in the collection.
                Me.columnCashWeekDay = New Global.System.Data.DataColumn("CashWeekDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashWeekDay)
                Me.columnCashWeekDay.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetWeekDaysCashRow() As sp_GetWeekDaysCashRow
                ' The row is typed through NewRowFromBuilder and stays detached until it is added.
                Return CType(Me.NewRow,sp_GetWeekDaysCashRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetWeekDaysCashRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetWeekDaysCashRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first. The typed event wraps the row and the action only
                ' when a subscriber exists.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetWeekDaysCashRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysCashRowChanged(Me, New sp_GetWeekDaysCashRowChangeEvent(CType(e.Row,sp_GetWeekDaysCashRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception from a typed handler here stops the pending change, because this
                ' runs before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetWeekDaysCashRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysCashRowChanging(Me, New sp_GetWeekDaysCashRowChangeEvent(CType(e.Row,sp_GetWeekDaysCashRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already deleted at this point, so handlers should not read its
                ' current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetWeekDaysCashRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetWeekDaysCashRowDeleted(Me, New sp_GetWeekDaysCashRowChangeEvent(CType(e.Row,sp_GetWeekDaysCashRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
