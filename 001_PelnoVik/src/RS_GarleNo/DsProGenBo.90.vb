' Defines two strongly typed tables nested in the DsProGenBo DataSet: the row, event and schema
' members of spUpdateMstByEventIDDataTable, and the complete
' pLorvoVexNavTwrrHst_BloombergAIMDataTable with its two required columns, qFundCode and NAV. When
' the base DataTable needs a row, it calls NewRowFromBuilder, so every row each table holds is its
' typed row class, and the typed NewRow and Add helpers only cast or fill that row. Change and
' delete notifications pass through the On* overrides, which let the base class notify first and
' then raise the matching typed event only when a handler is attached. Column fields are set by
' InitClass for a new table and looked up again by name in InitVars after cloning or
' deserialization, so the column properties depend on one of those having run. GetTypedTableSchema
' describes a table to XML serialization and adds the DataSet's schema to the caller's schema set
' unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spUpdateMstByEventIDDataTable
            Inherits TypedTableBase(Of spUpdateMstByEventIDRow)
            
            ''' <summary>
            ''' Returns a detached typed row; the cast holds because the base NewRow builds rows
            ''' through NewRowFromBuilder below, and the row only joins the table once it is added
            ''' to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
                Return CType(Me.NewRow,spUpdateMstByEventIDRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it creates a row, whether through NewRow,
            ''' loading or merging, which is what makes every row here the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spUpdateMstByEventIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base class; it has to stay the same type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spUpdateMstByEventIDRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so untyped RowChanged handlers see the change before typed
            ''' ones; the Event-suffixed field is the hidden delegate Visual Basic keeps behind the
            ''' event, and it is Nothing when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spUpdateMstByEventIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowChanged(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, with the untyped row from the arguments cast to
            ''' the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdateMstByEventIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowChanging(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted; e.Row is the deleted row itself, so reading its
            ''' current values at this point fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdateMstByEventIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowDeleted(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete takes effect, so handlers can still read the row's values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdateMstByEventIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowDeleting(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ''' delete remains for a later database update; use the row's Delete method when one is
            ''' needed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this schema provider for the table type; it returns a type
            ''' made of an optional inline schema part followed by a required diffgram part, and it
            ''' makes sure the DataSet's own schema is present in xs exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its namespace and
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Any number of elements in the XML Schema namespace, from zero up, validated
                ' laxly, so only elements the validator knows are checked.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The diffgram part must appear at least once and, because MaxOccurs is left at
                ' its default, at most once.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes pin the namespace and the table type name, so a reader can tell
                ' which typed table the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdateMstByEventIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is needed both for the duplicate check below and for the final Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas already registered under the same target namespace may be this very
                ' schema, so each one is compared byte for byte before a second copy is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and serves as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied and reused for each candidate, so bytes from an
                            ' earlier, longer schema cannot linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be identical, so the byte loop
                            ' runs only for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of differing bytes; the loop body is empty because
                                ' ReadByte advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as
                                ' identical: for two identical 3-byte streams the position reaches
                                ' 3, equal to the length, so the type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or when no stored schema matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
            Inherits TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)
            
            ''' <summary>
            ''' Stays Nothing until InitClass or InitVars runs; qFundCodeColumn returns it
            ''' unchanged.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Set the same way as columnqFundCode and returned by NAVColumn.
            ''' </summary>
            Private columnNAV As DataColumn
            
            ''' <summary>
            ''' The name is set before InitClass runs, and BeginInit and EndInit bracket the
            ''' building of the columns so it happens in one initialization pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexNavTwrrHst_BloombergAIM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table shell from an existing table: CaseSensitive, Locale and Namespace are
            ''' copied only when they differ from the source's DataSet, so otherwise the values come
            ''' from the DataSet this table joins. The source must belong to a DataSet, since
            ''' table.DataSet is dereferenced unchecked. No columns are created here and the column
            ''' fields stay Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then points the fields at those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, or Nothing when neither InitClass nor InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which includes rows marked Deleted until their changes are
            ''' accepted; Browsable(false) hides it from designer property grids.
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
            ''' Indexes Rows by position and casts to the typed row; an index outside the range 0 to
            ''' Count minus 1 throws from the row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHst_BloombergAIMRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexNavTwrrHst_BloombergAIMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the On* overrides below, and each is
            ''' skipped when it has no handler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanging As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanged As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleting As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleted As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by this table's NewRow; adding a row that belongs to another
            ''' table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values go positionally through ItemArray, so their order must match the column
            ''' order in InitClass: ("A1", 2.5D) puts "A1" in qFundCode and 2.5 in NAV. A qFundCode
            ''' longer than 15 characters breaks MaxLength and the assignment throws before the row
            ''' is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal qFundCode As String, ByVal NAV As Decimal) As pLorvoVexNavTwrrHst_BloombergAIMRow
                Dim rowpLorvoVexNavTwrrHst_BloombergAIMRow As pLorvoVexNavTwrrHst_BloombergAIMRow = CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, NAV}
                rowpLorvoVexNavTwrrHst_BloombergAIMRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexNavTwrrHst_BloombergAIMRow)
                Return rowpLorvoVexNavTwrrHst_BloombergAIMRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance made by CreateInstance;
            ''' InitVars then looks the columns up by name on the clone, so its fields refer to the
            ''' clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexNavTwrrHst_BloombergAIMDataTable = CType(MyBase.Clone,pLorvoVexNavTwrrHst_BloombergAIMDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexNavTwrrHst_BloombergAIMDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name; a column that is absent leaves its field Nothing, and
            ''' the column properties then return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnNAV = MyBase.Columns("NAV")
            End Sub
            
            ''' <summary>
            ''' Column order defines the ItemArray positions: qFundCode is 0 and NAV is 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes the column as a child element, not as an attribute,
                ' when the table is serialized to XML.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                ' Both columns reject DBNull, so a row must have both values set before it can be
                ' added, and qFundCode is limited to 15 characters.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnNAV.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that has to be filled and then added with
            ''' AddpLorvoVexNavTwrrHst_BloombergAIMRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexNavTwrrHst_BloombergAIMRow() As pLorvoVexNavTwrrHst_BloombergAIMRow
                Return CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Function
            
            ''' <summary>
            ''' Called by the base class for each row it creates, which keeps every row here the
            ''' typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexNavTwrrHst_BloombergAIMRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same type that NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, then the typed event fires only when a handler is
            ''' attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanged(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied, with the row cast to its typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanging(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row has already been deleted here, so its current values can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleted(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row's values are still readable, before the delete takes effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleting(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row permanently, with no Deleted state left behind, unlike the row's own
            ''' Delete method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
