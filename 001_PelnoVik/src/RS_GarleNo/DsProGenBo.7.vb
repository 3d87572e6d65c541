' Two typed tables sit nested in the DsProGenBo DataSet, and each holds a single Date column:
' YearStart for one table and YearEnd for the other. Rows go in through the Add overloads and come
' back out through the default Item property, cast to the matching row class. After Clone or
' deserialization, InitVars must run so that the cached column field points at the column that
' instance actually owns. The row-event overrides first let the base DataTable raise its own
' event, then raise a typed event that carries the typed row. GetTypedTableSchema describes a
' table to XML serialization and adds the DataSet's schema to the caller's schema set unless a
' byte-identical copy is found there.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.CodeDom.Compiler
Imports System.ServiceModel.Description
Imports FendarenCommonLib


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetFinYearStartDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearStartRow)
            
            ''' <summary>
            ''' Reads the live row count from Rows, so it drops as soon as Remove takes a row out.
            ''' It is hidden from property grids.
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
            ''' Casts the base row to the typed row. An index outside 0 to Count-1 throws from the
            ''' Rows collection instead of returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearStartRow
                Get
                    Return CType(Me.Rows(index),sp_GetFinYearStartRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that the caller already built, usually one from Newsp_GetFinYearStartRow.
            ''' A row that already belongs to a table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call, then returns the row so the caller can
            ''' keep a reference to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearStartRow(ByVal YearStart As Date) As sp_GetFinYearStartRow
                Dim rowsp_GetFinYearStartRow As sp_GetFinYearStartRow = CType(Me.NewRow,sp_GetFinYearStartRow)
                Dim columnValuesArray() As Object = New Object() {YearStart}
                ' The value is set while the row is still detached. InitClass makes YearStart
                ' read-only, and a read-only column can no longer be changed once its row is in
                ' the table.
                rowsp_GetFinYearStartRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged, so the typed events below fire
                ' before this function returns.
                Me.Rows.Add(rowsp_GetFinYearStartRow)
                Return rowsp_GetFinYearStartRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it, but not the data. The copy's private column field is not set by that.
                Dim cln As sp_GetFinYearStartDataTable = CType(MyBase.Clone,sp_GetFinYearStartDataTable)
                ' Without this call, the clone's columnYearStart field would not point at the
                ' clone's own YearStart column.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the derived type here is what makes the cast in Clone valid.
                Return New sp_GetFinYearStartDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name, so renaming the column in InitClass without
                ' changing this string would leave the field Nothing.
                Me.columnYearStart = MyBase.Columns("YearStart")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Sets the column to type Date with no namespace, and maps it as an XML element,
                ' so each row serializes as a YearStart child element.
                Me.columnYearStart = New Global.System.Data.DataColumn("YearStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYearStart)
                Me.columnYearStart.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFinYearStartRow() As sp_GetFinYearStartRow
                ' NewRow calls NewRowFromBuilder, so the cast always succeeds. The row is detached
                ' until it is passed to Addsp_GetFinYearStartRow.
                Return CType(Me.NewRow,sp_GetFinYearStartRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override is the single point where the DataTable machinery creates typed
                ' rows, for NewRow, loading and cloning alike.
                Return New sp_GetFinYearStartRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to expect when it creates row arrays.
                Return GetType(sp_GetFinYearStartRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so listeners on the untyped RowChanged event hear
                ' about the change before the typed handlers do.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached,
                ' and in that case no event-args object is allocated.
                If (Not (Me.sp_GetFinYearStartRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanged(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed, so a typed handler that throws
                ' here can stop an add or edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFinYearStartRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanging(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time RowDeleted fires, the row's state is Deleted, so reading its current
                ' values in a handler throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFinYearStartRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowDeleted(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here can cancel the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFinYearStartRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowDeleting(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                ' Rows.Remove takes the row out completely instead of marking it Deleted, so a
                ' later update sees no pending delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table element itself. The DataSet's real
                ' schema goes into the caller's set separately, at the end.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how this schema API expresses an unbounded maximum
                ' occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is the format DataSet uses for row data with change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes let a reader match the XML back to this DataSet's namespace
                ' and this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFinYearStartDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is taken from the DataSet instance, not from the table, so both
                ' nested tables add the same schema to the set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can hold several schemas under one target namespace, so a namespace
                ' hit alone does not prove that this schema is already there. The bytes are
                ' compared below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate from the set
                        ' is rewritten into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears out the previous candidate's bytes, so that s2
                            ' can be reused for every schema in the loop.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' When the lengths differ, the byte compare is skipped. For example, a
                            ' 4,200-byte candidate against a 4,180-byte s1 goes straight to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of
                                ' unequal bytes or when s1 runs out. The empty body is
                                ' intentional, because ReadByte does the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 is read to its end, the schema counts as already present
                                ' and is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' of type inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when no candidate matched or the namespace was absent, so the set
                ' gains the DataSet's schema only here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFinYearEndDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFinYearEndRow)
            
            ''' <summary>
            ''' The public constructor builds an empty table named sp_GetFinYearEnd with its YearEnd
            ''' column already in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetFinYearEnd"
                ' BeginInit and EndInit bracket the column setup, so the table applies its
                ' initialization as one unit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The copy constructor copies table-level settings but no columns or rows. Because
                ' the source table's DataSet properties are read, the source must belong to a
                ' DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the DataSet's value, so values
                ' that match the DataSet are left at this table's defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString culture names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, without any comparison to the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars then binds the cached field to the restored YearEnd column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearEndColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field that InitVars sets, so this property is Nothing on an
                    ' instance where InitVars has not run.
                    Return Me.columnYearEnd
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Like the start table's Count, this is read live from Rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearEndRow
                Get
                    ' The cast is safe because rows are created through the typed row class.
                    Return CType(Me.Rows(index),sp_GetFinYearEndRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events take the row as sp_GetFinYearEndRow, so handlers do not need to
            ''' cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanging As sp_GetFinYearEndRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanged As sp_GetFinYearEndRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleting As sp_GetFinYearEndRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleted As sp_GetFinYearEndRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that the caller built beforehand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearEndRow(ByVal YearEnd As Date) As sp_GetFinYearEndRow
                ' Fills a detached row through ItemArray and then appends it, which raises the
                ' change events.
                Dim rowsp_GetFinYearEndRow As sp_GetFinYearEndRow = CType(Me.NewRow,sp_GetFinYearEndRow)
                Dim columnValuesArray() As Object = New Object() {YearEnd}
                rowsp_GetFinYearEndRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetFinYearEndRow)
                Return rowsp_GetFinYearEndRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Cloning copies schema only. InitVars then points this copy's field at its own
                ' YearEnd column.
                Dim cln As sp_GetFinYearEndDataTable = CType(MyBase.Clone,sp_GetFinYearEndDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns the derived type that Clone relies on for its cast.
                Return New sp_GetFinYearEndDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Finds the column by the name "YearEnd". If that name does not exist, the field
                ' stays Nothing.
                Me.columnYearEnd = MyBase.Columns("YearEnd")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
