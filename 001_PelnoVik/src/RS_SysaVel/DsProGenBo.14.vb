' Defines two typed tables nested in the DsProGenBo dataset: a strongly typed wrapper over a plain
' DataTable with fixed columns, typed rows and typed row events. Construction sets the table name
' and builds the columns inside BeginInit/EndInit. InitVars rebinds the cached column fields by
' name after cloning or deserialization, so the column properties keep pointing at the live
' columns. Every row change passes through the OnRow* overrides, which call the base handler first
' and then raise the matching typed event. GetTypedTableSchema describes the table for XML
' serialization and adds the dataset's schema to the caller's XmlSchemaSet only when no
' byte-identical copy is already there.
Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this whenever it creates a row, through NewRow or while loading
                ' data, so every row in this table is the typed row class; the CType casts in the
                ' OnRow* overrides below depend on that.
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type wherever it needs the row class itself, such as
                ' when it builds arrays of rows.
                Return GetType(pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the plain DataTable RowChanged event fires before
                ' the typed one; the typed event is raised only when a handler is attached, which
                ' the hidden backing field that Visual Basic creates for each event shows.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangedEvent) Is Nothing) Then
                    ' e.Action carries the DataRowAction, such as Add, Change or Commit, so one
                    ' handler can tell what happened to the row.
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing is raised before the new values take effect; an exception thrown by a
                ' handler propagates out of the operation that started the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time Deleted fires, the row is marked deleted, and reading its current
                ' values throws; handlers must read the Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting(Me, New pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectTotRoundingAdjRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the
                ' table entirely and no Deleted row remains for a later update to find.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is built only to read its Namespace and its serializable schema;
                ' it never holds data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any
                ' number of inline schema elements may precede the data.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 makes the DiffGram element required
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so serialized output must carry the dataset's own
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's whole schema is needed; every typed table in the dataset lives in
                ' that one schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The duplicate search runs only when the set already holds a schema with the same
                ' target namespace; otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate is written
                        ' to s2, so the two can be compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' bytes from a previous, longer schema remaining.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass while the bytes agree;
                                ' for s1 = A B C and s2 = A X C, A matches, B against X stops the
                                ' loop at position 2, which is not 3, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema counts as already
                                ' present, and the type is returned without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    ' The early return still runs the Finally block, so both
                                    ' streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit: a match, an exhausted loop, or an
                        ' exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the dataset
                ' schema is added once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Cached column references: InitClass sets them when the table is constructed, and
            ''' InitVars resets them after Clone or deserialization; the typed properties and row
            ''' accessors read them.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns exist; InitVars later finds the columns
                ' by the exact names that InitClass gives them.
                Me.TableName = "pLorvoVexPositionMstHstSelectActiveFundList"
                ' Column creation is bracketed by DataTable's ISupportInitialize pair, BeginInit
                ' and EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an existing table; it adds no columns and
                ' does not call InitVars, so the column fields stay Nothing until something binds
                ' them.
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is dereferenced, so the source table must belong to a DataSet; a
                ' setting is copied only where it differs, and otherwise it keeps following the
                ' containing dataset's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data;
                ' InitVars then binds the cached fields to them, and without it the column
                ' properties would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns whatever InitClass or InitVars stored; after InitVars this can be Nothing if
            ''' no column named qFundCode exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows that are marked Deleted but not yet accepted, so
                    ' this can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    ' The index runs from 0 to Count minus 1 and counts deleted rows too; an index
                    ' outside that range throws, and the cast holds because NewRowFromBuilder
                    ' creates every row.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectActiveFundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The OnRow* overrides below raise these four events, each with the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanging As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowChanged As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleting As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectActiveFundListRowDeleted As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' The row must be detached and come from this table's NewRow; a row that already
                ' belongs to a table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectActiveFundListRow(ByVal qFundCode As String, ByVal UTFlag As Short) As pLorvoVexPositionMstHstSelectActiveFundListRow
                ' NewRow goes through NewRowFromBuilder, so the cast succeeds and the row gets
                ' this table's columns before it is added.
                Dim rowpLorvoVexPositionMstHstSelectActiveFundListRow As pLorvoVexPositionMstHstSelectActiveFundListRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' Values are assigned by position, so the order must match InitClass: for ("F01",
                ' 1), qFundCode becomes "F01" and UTFlag becomes 1; a qFundCode longer than 15
                ' characters is rejected by the column's MaxLength.
                Dim columnValuesArray() As Object = New Object() {qFundCode, UTFlag}
                rowpLorvoVexPositionMstHstSelectActiveFundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectActiveFundListRow)
                Return rowpLorvoVexPositionMstHstSelectActiveFundListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows, getting its instance from
                ' CreateInstance; InitVars then points the fields at the columns the clone
                ' actually holds.
                Dim cln As pLorvoVexPositionMstHstSelectActiveFundListDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this to get an instance of the typed class rather
                ' than a plain DataTable.
                Return New pLorvoVexPositionMstHstSelectActiveFundListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The columns are looked up by name; the name indexer returns Nothing for a
                ' missing name, and the property would then return Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns map to XML elements; qFundCode holds String and UTFlag holds Short.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                ' Only qFundCode is constrained: it must be non-null and at most 15 characters,
                ' while UTFlag still accepts DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectActiveFundListRow() As pLorvoVexPositionMstHstSelectActiveFundListRow
                ' The returned row is detached; it appears in Rows and raises the typed Changed
                ' event with Add only after it is passed to the Add overload.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Returning the typed row here is what lets the CType casts in the Add overload
                ' and NewpLorvoVexPositionMstHstSelectActiveFundListRow succeed.
                Return New pLorvoVexPositionMstHstSelectActiveFundListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectActiveFundListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangedEvent) Is Nothing) Then
                    ' The typed Changed event comes after the base event and only when a handler
                    ' is attached, as in the other table above.
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanged(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowChangingEvent) Is Nothing) Then
                    ' A handler throwing here aborts the pending change to this row.
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowChanging(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletedEvent) Is Nothing) Then
                    ' The row in these arguments is already marked deleted, so its current values
                    ' cannot be read.
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleted(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectActiveFundListRowDeletingEvent) Is Nothing) Then
                    ' This is the last point at which handlers can read the row's current values
                    ' before the delete.
                    RaiseEvent pLorvoVexPositionMstHstSelectActiveFundListRowDeleting(Me, New pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectActiveFundListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectActiveFundListRow(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow)
                ' As with the other table, removal discards the row outright instead of leaving it
                ' marked Deleted for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
