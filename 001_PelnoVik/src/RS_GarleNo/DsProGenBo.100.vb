' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, for tables named
' spUpdateTrnDefLCDNCDMatDate and sp_BoHoldingCheck. The first table has no columns, and the
' second keeps one DataColumn reference per result column. Each constructor sets the table name
' and then runs InitClass between BeginInit and EndInit. Rows are created through NewRow, which
' calls NewRowFromBuilder, so every row is of the table's own row type. Base row events pass
' through overrides that re-raise them as typed events. GetTypedTableSchema gives XML
' serialization a schema type and adds the DataSet schema to the shared schema set only once.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
        
        ''' <summary>
        ''' Sets the name before InitClass so that the schema work inside BeginInit/EndInit applies
        ''' to a table that is already named.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spUpdateTrnDefLCDNCDMatDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values that match keep being inherited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, so two culture objects with the same
            ' name count as equal and the Locale is not set.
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
        ''' The base constructor restores schema and data from the serialization stream, and
        ''' InitVars then rebinds any cached column fields to the restored table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Hidden from designers through Browsable(false), and always equal to Rows.Count.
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
        ''' Casts the untyped row at the position to this table's row type. An index outside
        ''' 0..Count-1 makes Rows throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateTrnDefLCDNCDMatDateRow
            Get
                Return CType(Me.Rows(index),spUpdateTrnDefLCDNCDMatDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that the caller already built, normally with
        ''' NewspUpdateTrnDefLCDNCDMatDateRow. The row must not belong to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call, and returns it so the caller can keep a
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
            Dim rowspUpdateTrnDefLCDNCDMatDateRow As spUpdateTrnDefLCDNCDMatDateRow = CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
            ' InitClass defines no columns for this table, so the value array is empty (length 0)
            ' to match a row with no fields.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspUpdateTrnDefLCDNCDMatDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUpdateTrnDefLCDNCDMatDateRow)
            Return rowspUpdateTrnDefLCDNCDMatDateRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a fresh instance made by CreateInstance. InitVars
        ''' then binds that copy's own column fields, so the clone does not point at this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUpdateTrnDefLCDNCDMatDateDataTable = CType(MyBase.Clone,spUpdateTrnDefLCDNCDMatDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class when cloning, so that copies keep this typed class and not a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUpdateTrnDefLCDNCDMatDateDataTable()
        End Function
        
        ''' <summary>
        ''' Has no statements because this table has no column fields to bind. Clone and the
        ''' serialization constructor still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns, so rows of this table carry no field values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Builds a detached row of the typed class without adding it. Use
        ''' AddspUpdateTrnDefLCDNCDMatDateRow(row) to attach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
            Return CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this override, so the casts in Add…Row and New…Row always get this
        ''' row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUpdateTrnDefLCDNCDMatDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it needs row
        ''' arrays of the correct type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUpdateTrnDefLCDNCDMatDateRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged event see the change
        ''' before typed subscribers. The typed event is raised only when a handler is attached,
        ''' which avoids making an event-args object for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdateTrnDefLCDNCDMatDateRowChanged(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged: untyped RowChanging handlers run first, then the typed event
        ''' wraps the row and action for typed subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdateTrnDefLCDNCDMatDateRowChanging(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed deleted event after the base deletion notification. The row passed on
        ''' is in the Deleted state at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdateTrnDefLCDNCDMatDateRowDeleted(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed deleting event after the base handlers, while the row can still be read
        ''' before the deletion completes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdateTrnDefLCDNCDMatDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdateTrnDefLCDNCDMatDateRowDeleting(Me, New spUpdateTrnDefLCDNCDMatDateRowChangeEvent(CType(e.Row,spUpdateTrnDefLCDNCDMatDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove both deletes the row and takes it out of the collection, so no pending
        ''' deletion is kept for change tracking. It throws if the row is not in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema complex type for this table for XmlSerializer. It also makes sure
        ''' the DataSet's own schema is present in the given set exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace,
            ' so an inline schema may come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one diffgram element, which carries the row data.
            ' MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the DataSet namespace and the typed table class name, so
            ' a reader can map the XML back to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdateTrnDefLCDNCDMatDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set has no schema under this target namespace, comparison is skipped and
            ' the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate from the set is
                    ' then written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that bytes from the previous candidate schema do not
                        ' remain when the next one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are rejected without reading bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or two bytes differ.
                            ' Example: for two 4-byte streams that differ at the second byte, the
                            ' loop reads byte 0 (equal), then byte 1 (different), and stops at
                            ' Position 2, which is not 4, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The existing schema is
                            ' kept, and the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path, including the early Return, so both memory streams are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent, so the DataSet schema
            ' joins the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_BoHoldingCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BoHoldingCheckRow)
        
        ''' <summary>
        ''' One field per result column. Each field backs the read-only property of the same name
        ''' ending in Column, which callers use to address the column without a name lookup.
        ''' </summary>
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnBFUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCurUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnTranUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnBFCost As Global.System.Data.DataColumn
        
        Private columnCurCost As Global.System.Data.DataColumn
        
        Private columnTranCost As Global.System.Data.DataColumn
        
        Private columnCheck As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Like the first table's constructor, it names the table and then runs InitClass inside
        ''' BeginInit/EndInit, so the columns exist before any row is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BoHoldingCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an untyped table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from that table's DataSet.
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
        ''' After the base class restores schema and rows, InitVars points the column fields at the
        ''' restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, so callers address the column by reference and not by
        ''' its name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFUnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurUnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranUnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids, and always equal to Rows.Count.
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
        ''' A typed indexer over Rows. An index outside 0..Count-1 throws, and the result needs no
        ''' cast by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoHoldingCheckRow
            Get
                Return CType(Me.Rows(index),sp_BoHoldingCheckRow)
            End Get
        End Property
        
        ''' <summary>
        ''' An event raised before a row of this table changes, declared with the table-specific
        ''' handler type so subscribers get its row type directly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoHoldingCheckRowChanging As sp_BoHoldingCheckRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
