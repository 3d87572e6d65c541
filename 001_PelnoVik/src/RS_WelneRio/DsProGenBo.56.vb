' Defines part of the typed DataSet DsProGenBo as two nested typed tables whose rows are handled
' through strongly typed row classes. The pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC table
' turns the base DataTable row notifications into typed events: it runs the base handler first,
' then raises its own event with the row cast to the typed row class. It also publishes an XML
' schema for itself and adds the DataSet schema to the caller's schema set unless an identical
' copy is already there. The sp_EodCurveCheckDCF table keeps four column fields, qStockCode,
' EQTSource, PassFlag and Message, and has constructors for a fresh table, for a copy of another
' table's settings, and for a table restored from serialized data. Rows for both tables come from
' NewRow, which the base class routes to NewRowFromBuilder, so every row is of the table's typed
' row class.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            
            ''' <summary>
            ''' Raised by OnRowChanged after the base DataTable has finished its own RowChanged
            ''' handling.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted, so subscribers see the row only after the base deletion
            ''' handling has completed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                ' The row must come from this table's NewRow; adding a row already in a table, or
                ' one created by another table, makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row class cannot
                ' fail here.
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                ' An empty value array assigns no column values, so the new row keeps each
                ' column's default value.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so callers get a row that is already
                ' part of the table.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the copy through CreateInstance, so the result is of this
                ' typed class and the cast holds.
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
                ' InitVars runs on the clone so it can set up its own state rather than share any
                ' with the source table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overridden so that base operations which build new tables, such as Clone,
                ' produce this typed class instead of a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable()
            End Function
            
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
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This is where the base class builds every new row, which keeps all rows of this
                ' table typed.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class to use when it creates row arrays.
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the table's ordinary RowChanged event fires
                ' before the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed; if a handler throws here, the change does
                ' not happen.
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row's state is Deleted, so handlers can still reach the row
                ' object but not its current values.
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the deletion takes effect, so handlers can still read the row's
                ' values.
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                ' Rows.Remove deletes the row and detaches it at once, unlike row.Delete, which
                ' only marks it as deleted until AcceptChanges runs.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute on the typed table classes, so XML serialization
            ''' calls it to get the table's schema type and to make sure the DataSet schema is in
            ''' the given set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only to read the namespace and schema that
                ' every instance shares.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which is where an inline schema appears before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, which carries the table rows and their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes record the DataSet namespace and the table type name, so a
                ' reader of the schema can tell which typed table the content belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added at most once: when the set already holds a schema
                ' for the same target namespace, each one is compared byte for byte with the
                ' serialized DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for every candidate so that bytes from an earlier,
                            ' longer schema cannot remain in the buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end. For example,
                                ' with two 500-byte schemas that differ at byte 120, the loop
                                ' stops at position 120, which is not 500, and the next candidate
                                ' is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema has this target namespace or none of them is
                ' byte-identical, so the DataSet schema is added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodCurveCheckDCFDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodCurveCheckDCFRow)
            
            ''' <summary>
            ''' Holds the DataColumn returned by qStockCodeColumn; each column field below works the
            ''' same way for its own column.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnEQTSource As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnMessage As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before initialisation, so columns built in InitClass
                ' belong to a table that is already named.
                MyBase.New
                Me.TableName = "sp_EodCurveCheckDCF"
                ' BeginInit and EndInit bracket InitClass, so the table is set up as a single
                ' initialisation step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings, not rows or columns, from an existing table, which must belong to a
            ''' DataSet because its DataSet properties are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so values the source merely inherits stay
                ' inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two separate CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data, and InitVars
                ' then runs on that restored table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQTSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEQTSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, including rows marked as deleted
                    ' but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodCurveCheckDCFRow
                Get
                    ' An index outside 0 to Count minus 1 makes Rows throw; the cast relies on
                    ' every row having been built by this table as the typed row class.
                    Return CType(Me.Rows(index),sp_EodCurveCheckDCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events; each handler gets the row already cast to
            ''' sp_EodCurveCheckDCFRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowChanging As sp_EodCurveCheckDCFRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowChanged As sp_EodCurveCheckDCFRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowDeleting As sp_EodCurveCheckDCFRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
