' Holds two typed DataTable classes nested in the DsProGenBo dataset, each with one date column:
' YearStart in one table, YearEnd in the other. Rows are made through NewRowFromBuilder, so the
' casts from base rows to typed rows succeed. The base table's row notifications are passed on as
' typed events, but only when a handler is attached. InitVars must run after cloning or
' deserialization, because the base class rebuilds the columns and the cached column field has to
' be pointed at the new column. GetTypedTableSchema lets XML serialization describe a table and
' adds the dataset schema to a schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_GetFinYearStartDataTable
            Inherits TypedTableBase(Of sp_GetFinYearStartRow)
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail because NewRowFromBuilder makes every row an
            ''' sp_GetFinYearStartRow. An out-of-range index throws from the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearStartRow
                Get
                    Return CType(Me.Rows(index),sp_GetFinYearStartRow)
                End Get
            End Property
            
            
            
            
            
            ''' <summary>
            ''' Takes a row already built, normally from Newsp_GetFinYearStartRow. Rows.Add rejects
            ''' a row that already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, and returns it so the caller can keep
            ''' a typed reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearStartRow(ByVal YearStart As Date) As sp_GetFinYearStartRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' holds.
                Dim rowsp_GetFinYearStartRow As sp_GetFinYearStartRow = CType(Me.NewRow,sp_GetFinYearStartRow)
                ' ItemArray is assigned by position, so the single value lands in YearStart, the
                ' table's only column. The assignment is allowed even though the column is
                ' ReadOnly, because the row is still detached.
                Dim columnValuesArray() As Object = New Object() {YearStart}
                rowsp_GetFinYearStartRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, which
                ' reach the typed events through the overrides below.
                Me.Rows.Add(rowsp_GetFinYearStartRow)
                Return rowsp_GetFinYearStartRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance from CreateInstance. InitVars
                ' then points the clone's field at the clone's own YearStart column, not at this
                ' table's column.
                Dim cln As sp_GetFinYearStartDataTable = CType(MyBase.Clone,sp_GetFinYearStartDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by base operations such as Clone, so they produce this typed class and not a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetFinYearStartDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name. If no column is named YearStart, the field becomes
                ' Nothing.
                Me.columnYearStart = MyBase.Columns("YearStart")
            End Sub
            
            ''' <summary>
            ''' Defines the schema from scratch: one Date column, mapped as a child element when
            ''' written to XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnYearStart = New DataColumn("YearStart", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYearStart)
                ' Once a row is in the table its YearStart can no longer be edited. Values must be
                ' supplied while the row is detached, as Addsp_GetFinYearStartRow does.
                Me.columnYearStart.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It is not part of the table until it is passed to
            ''' Addsp_GetFinYearStartRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFinYearStartRow() As sp_GetFinYearStartRow
                Return CType(Me.NewRow,sp_GetFinYearStartRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, including NewRow and loading, so
            ''' every row in Rows is of the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetFinYearStartRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetFinYearStartRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged subscribers run before the typed
                ' event. The Nothing check on the event's backing delegate skips building event
                ' args when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetFinYearStartRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanged(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same relay as OnRowChanged, raised before a change is committed to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFinYearStartRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanging(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Relays the deletion notice once the row is in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFinYearStartRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowDeleted(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Relays the notice before the row is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFinYearStartRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowDeleting(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProviderAttribute for XML serialization of the
            ''' table. The type is a sequence of an optional inline XSD followed by one diffgram
            ''' element, with fixed namespace and tableTypeName attributes. It also makes sure the
            ''' dataset schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard accepts zero or more XSD elements (the MaxOccurs of
                ' Decimal.MaxValue is unbounded), validated laxly, so an embedded schema is
                ' optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The diffgram wildcard keeps the default MaxOccurs of 1 and has MinOccurs 1, so
                ' exactly one diffgram element is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the dataset namespace ties this table type to its owning
                ' dataset's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFinYearStartDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema for the same target namespace can there be a
                ' duplicate, so byte comparison happens only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written to bytes once, and each candidate in the
                        ' set is compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate. Truncating it keeps bytes from the
                            ' previous candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot be identical, so the
                            ' byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while bytes match. For two
                                ' identical 500-byte schemas the loop ends at Position 500. A
                                ' mismatch at the tenth byte stops it at Position 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched. The schema is already
                                ' present, so the type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally, so both streams are released even on the
                        ' early return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFinYearEndDataTable
            Inherits TypedTableBase(Of sp_GetFinYearEndRow)
            
            ''' <summary>
            ''' Cached reference to the YearEnd column, set by InitClass at construction and by
            ''' InitVars after cloning or deserialization.
            ''' </summary>
            Private columnYearEnd As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. BeginInit and EndInit bracket the
                ' column setup so it happens in initialization mode.
                MyBase.New
                Me.TableName = "sp_GetFinYearEnd"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from a plain DataTable, not its columns or rows. The
            ''' table must belong to a DataSet, because table.DataSet is read here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's dataset, so matching values stay inherited from whichever dataset holds
                ' this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, for example "en-US" against "en-US", not
                ' by object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' rebinds the field instead of InitClass creating a second column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object for use in expressions, sorting or binding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearEndColumn() As DataColumn
                Get
                    Return Me.columnYearEnd
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast relies on every row being of the typed class; an index past the last row
            ''' throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearEndRow
                Get
                    Return CType(Me.Rows(index),sp_GetFinYearEndRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for the YearEnd table, carrying sp_GetFinYearEndRow instances to
            ''' their handlers.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanging As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanged As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleting As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleted As sp_GetFinYearEndRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Same pattern as the YearStart overload: the single value goes into YearEnd by
            ''' position while the row is detached, then the row is attached and returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearEndRow(ByVal YearEnd As Date) As sp_GetFinYearEndRow
                Dim rowsp_GetFinYearEndRow As sp_GetFinYearEndRow = CType(Me.NewRow,sp_GetFinYearEndRow)
                Dim columnValuesArray() As Object = New Object() {YearEnd}
                rowsp_GetFinYearEndRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetFinYearEndRow)
                Return rowsp_GetFinYearEndRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Rebinding after the base Clone keeps YearEndColumn pointing at the clone's
                ' column, not the original's.
                Dim cln As sp_GetFinYearEndDataTable = CType(MyBase.Clone,sp_GetFinYearEndDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone produce the typed table class.
                Return New sp_GetFinYearEndDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Name lookup: it yields Nothing when no YearEnd column exists, for example after
                ' loading a different schema.
                Me.columnYearEnd = MyBase.Columns("YearEnd")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
