' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet: one table holds two
' string columns, qCPCode and CPName, and the other, sp_UpdateStockCode, has no columns. Each
' table routes the base NewRow through NewRowFromBuilder, so every row it creates is the matching
' typed row class, and the typed Add methods fill ItemArray in column order before adding. Column
' fields are read back by name in InitVars after cloning or deserialization, so those paths depend
' on InitVars running. Base row notifications are re-raised as typed events. A shared schema
' method adds the DataSet schema to an XmlSchemaSet unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row leaves the table, so handlers still see
            ''' its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base table has finished the delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built row, which must come from NewRow of this table type; qCPCode
            ''' must be set, because the column rejects nulls when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; the array order qCPCode then CPName must match
            ''' the column order set up in InitClass, or values land in the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal qCPCode As String, ByVal CPName As String) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                Dim rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow = CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, CPName}
                ' ItemArray assigns every column at once, and the MaxLength limits are checked
                ' here. For example, a 21-character qCPCode is rejected against its limit of 20.
                rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.ItemArray = columnValuesArray
                ' Adding is where the non-null rule on qCPCode is enforced, so a row without that
                ' value fails here rather than at ItemArray.
                Me.Rows.Add(rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Return rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained through
                ' CreateInstance, so the cast to this type holds.
                Dim cln As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable = CType(MyBase.Clone,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
                ' Re-reads the typed column fields from the clone's own Columns collection, so its
                ' column fields belong to the copy and not to this table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create this typed table instead of a plain
                ' DataTable.
                Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name; a name missing from the collection leaves its field
            ''' Nothing, so names here must match those used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnCPName = MyBase.Columns("CPName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The string column types and MappingType.Element mean each value serializes as a
                ' child XML element.
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                ' qCPCode is the only required column; CPName may stay DBNull.
                Me.columnqCPCode.AllowDBNull = false
                ' MaxLength bounds string values by character count: 20 for qCPCode and 150 for
                ' CPName.
                Me.columnqCPCode.MaxLength = 20
                Me.columnCPName.MaxLength = 150
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                ' The cast succeeds because NewRowFromBuilder supplies the typed row; the row is
                ' detached until one of the Add methods is called.
                Return CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this factory, which is what makes every row of this table
                ' the typed row class.
                Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so it matches what
                ' NewRowFromBuilder returns.
                Return GetType(LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers fire before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which skips building
                ' the event argument object otherwise.
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangedEvent) Is Nothing) Then
                    ' e.Row can be cast directly because every row in this table comes from
                    ' NewRowFromBuilder; e.Action passes through unchanged.
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed; an exception from a handler here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base notification first, then the typed Deleted
                ' event with the same row and action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers see the row while it is still present and can cancel the delete by
                ' throwing.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                ' Rows.Remove takes the row out at once instead of leaving it in the Deleted
                ' state, so no pending deletion remains for change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization: describes the table as a wildcard sequence
            ''' tagged with fixed attributes, and makes sure the full DataSet schema is present in
            ''' xs exactly once by content.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard is optional and, with MaxOccurs at Decimal.MaxValue,
                ' effectively unbounded; it admits the inline XML Schema content.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard must appear at least once and accepts diffgram content; Lax
                ' processing validates only elements whose schema is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and table type name attributes let a reader match the XML
                ' back to this exact table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a byte
                ' comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and compared against each
                        ' existing candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' from an earlier, longer schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean different content, so the byte loop runs only
                            ' for same-length candidates.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them positioned at
                                ' their ends.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first unequal pair. For example, with two 10-byte
                                ' schemas differing at the fourth byte, reading it moves Position
                                ' to 4 and the loop exits.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop or falls through.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no byte-identical schema was found, either because the namespace
                ' was absent or because every candidate differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateStockCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)
            
            ''' <summary>
            ''' The TableName set here is the name used in XML and by the DataSet; BeginInit and
            ''' EndInit bracket column setup, which is empty for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateStockCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. Case sensitivity, locale and
            ''' namespace are copied only where they differ from the owning DataSet's values, so
            ''' otherwise this table keeps inheriting them. The source table must belong to a
            ''' DataSet, because table.DataSet is dereferenced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields; with no columns, there is nothing to
                ' bind.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateStockCodeRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_UpdateStockCodeRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
                ' The table has no columns, so the value array is empty and the ItemArray
                ' assignment sets nothing; the added row exists only as an entry in the table.
                Dim rowsp_UpdateStockCodeRow As sp_UpdateStockCodeRow = CType(Me.NewRow,sp_UpdateStockCodeRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_UpdateStockCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateStockCodeRow)
                Return rowsp_UpdateStockCodeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The clone is cast back to this type and rebinding is called the same way as for
                ' the other table, although there are no column fields to set.
                Dim cln As sp_UpdateStockCodeDataTable = CType(MyBase.Clone,sp_UpdateStockCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Ensures the base Clone produces an sp_UpdateStockCodeDataTable.
                Return New sp_UpdateStockCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no columns to bind; it is still called from Clone and
            ''' the serialization constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty because no columns are defined, so the parameterless constructor leaves the
            ''' table without columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
                ' Returns a detached typed row, which must be passed to Addsp_UpdateStockCodeRow
                ' to become part of the table.
                Return CType(Me.NewRow,sp_UpdateStockCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow so that every row of this table is an
                ' sp_UpdateStockCodeRow.
                Return New sp_UpdateStockCodeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must name the same row class that NewRowFromBuilder creates.
                Return GetType(sp_UpdateStockCodeRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
