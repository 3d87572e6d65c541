' Defines two strongly typed tables nested in the DsProUTFFo data set: one holds a single
' read-only Double price column, and the other holds transaction rows of two String values
' followed by nine Decimal amounts. Rows are created through the tables' own row builders, so the
' typed Add, New and Find members and the indexer return typed rows by cast. In the price table,
' row change and delete notifications pass through the DataTable overrides, which call the base
' handler first and then raise table-specific events. That table also builds the XML schema type
' used for serialization and adds the data set's schema to a caller's schema set unless an
' identical one is already there. The typed column fields are bound when a table is constructed,
' and InitVars binds them again after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetUTFFloatPriceDataTable
            Inherits Global.System.Data.TypedTableBase(Of fn_GetUTFFloatPriceRow)
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised from OnRowDeleting with the row cast to
            ''' fn_GetUTFFloatPriceRow; declaring the event also creates the hidden
            ''' fn_GetUTFFloatPriceRowDeletingEvent field that OnRowDeleting tests.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetUTFFloatPriceRowDeleting As fn_GetUTFFloatPriceRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised from OnRowDeleted once the base handling has
            ''' finished.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetUTFFloatPriceRowDeleted As fn_GetUTFFloatPriceRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetUTFFloatPriceRow(ByVal row As fn_GetUTFFloatPriceRow)
                ' Rows.Add rejects a row that already belongs to this table or to another table,
                ' so the row should come from Newfn_GetUTFFloatPriceRow on this table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetUTFFloatPriceRow(ByVal UTFFloatPrice As Double) As fn_GetUTFFloatPriceRow
                ' NewRow builds the row through NewRowFromBuilder, which is why the cast to the
                ' typed row succeeds.
                Dim rowfn_GetUTFFloatPriceRow As fn_GetUTFFloatPriceRow = CType(Me.NewRow,fn_GetUTFFloatPriceRow)
                ' ItemArray assigns by position, so the single value goes into the first column,
                ' UTFFloatPrice.
                Dim columnValuesArray() As Object = New Object() {UTFFloatPrice}
                rowfn_GetUTFFloatPriceRow.ItemArray = columnValuesArray
                ' The row is attached only after its value is set, and the caller gets back a row
                ' that is already part of this table.
                Me.Rows.Add(rowfn_GetUTFFloatPriceRow)
                Return rowfn_GetUTFFloatPriceRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance,
                ' hence the cast to this class.
                Dim cln As fn_GetUTFFloatPriceDataTable = CType(MyBase.Clone,fn_GetUTFFloatPriceDataTable)
                ' InitVars looks the column up by name, so the clone's typed column field refers
                ' to a column in the clone's own Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs an empty table of the same type,
                ' as in Clone, so copies keep the typed class.
                Return New fn_GetUTFFloatPriceDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the field by name instead of creating a column; if no column has that
                ' name, the string indexer returns Nothing and the field is left empty.
                Me.columnUTFFloatPrice = MyBase.Columns("UTFFloatPrice")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the value a child element, not an attribute, when the
                ' table is written as XML.
                Me.columnUTFFloatPrice = New Global.System.Data.DataColumn("UTFFloatPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFFloatPrice)
                ' ReadOnly is set after the column is added; a read-only column accepts a value
                ' while the row is being built but raises ReadOnlyException when an attached row
                ' is edited.
                Me.columnUTFFloatPrice.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetUTFFloatPriceRow() As fn_GetUTFFloatPriceRow
                ' The new row is detached; it joins the table only when it is passed to
                ' Addfn_GetUTFFloatPriceRow.
                Return CType(Me.NewRow,fn_GetUTFFloatPriceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the base table creates comes through this hook, which makes it a
                ' fn_GetUTFFloatPriceRow.
                Return New fn_GetUTFFloatPriceRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the same row class that NewRowFromBuilder builds.
                Return GetType(fn_GetUTFFloatPriceRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the plain RowChanged event see the
                ' change before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' Checking the hidden event field skips building typed event arguments when
                ' nothing has subscribed.
                If (Not (Me.fn_GetUTFFloatPriceRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetUTFFloatPriceRowChanged(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged; if a base RowChanging handler throws, the typed
                ' event is never raised and the exception propagates to the caller.
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetUTFFloatPriceRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetUTFFloatPriceRowChanging(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleted handlers run before the typed Deleted event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetUTFFloatPriceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_GetUTFFloatPriceRowDeleted(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleting handlers run before the typed Deleting event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetUTFFloatPriceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetUTFFloatPriceRowDeleting(Me, New fn_GetUTFFloatPriceRowChangeEvent(CType(e.Row,fn_GetUTFFloatPriceRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetUTFFloatPriceRow(ByVal row As fn_GetUTFFloatPriceRow)
                ' Rows.Remove deletes the row and accepts the change immediately, so unlike Delete
                ' it leaves no Deleted row for a later update to send; the deleting and deleted
                ' events are still raised.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned here describes the table's XML as a sequence of two
                ' wildcards plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set instance supplies the namespace and the full schema; no data is
                ' loaded into it.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly, which leaves room for an inline schema before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace, because
                ' MinOccurs is set to one and MaxOccurs keeps its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attribute values tie the XML to this data set's namespace and to the
                ' table class named in tableTypeName.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetUTFFloatPriceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is added to xs unless a schema with byte-identical
                ' serialized content is already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the data set schema once; s2 is reused for each candidate schema
                    ' and is emptied with SetLength(0) before each write.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be identical, so the byte
                            ' scan runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 is used
                                ' up, and testing Position first keeps ReadByte from reading past
                                ' the end. For example, two 500-byte schemas that differ at the
                                ' 121st byte stop at Position 121 and the candidate is rejected,
                                ' while identical ones reach 500 and match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returning here still runs the Finally block, so both streams
                                    ' are closed and the matching schema is not added a second
                                    ' time.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return and any
                        ' exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this target namespace or none of its schemas
                ' matched byte for byte; in the second case xs ends up holding more than one
                ' schema for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoUTFDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoUTFDistTrnRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs, and BeginInit and EndInit bracket the
                ' schema setup in InitClass as a single initialization step.
                Me.TableName = "BoUTFDistTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from an existing table, not its columns or
                ' rows.
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read without a null check, so the source table must belong to a
                ' DataSet. CaseSensitive, Locale and Namespace are copied only where the source
                ' table overrides its data set, so settings inherited from the data set stay
                ' inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, the culture name, so "en-US" against
                ' "en-US" counts as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized state, and InitVars then
                ' binds the typed column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor returns the field bound during construction or by
                    ' InitVars; it holds Nothing if no column with the expected name was found.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistDEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistDE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistTaxableIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistTaxableInc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistForeignTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistForeignTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistLocalTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistLocalTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistNonAllowExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistNonAllowExp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistNonTaxableIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistNonTaxableInc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Hidden from designers by Browsable(false); it mirrors Rows.Count, which
                    ' includes rows marked Deleted until their changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoUTFDistTrnRow
                Get
                    ' Indexes Rows by position, including deleted rows; an index outside 0 to
                    ' Count - 1 throws.
                    Return CType(Me.Rows(index),BoUTFDistTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, carrying a BoUTFDistTrnRow instead
            ''' of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowChanging As BoUTFDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowChanged As BoUTFDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowDeleting As BoUTFDistTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowDeleted As BoUTFDistTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoUTFDistTrnRow(ByVal row As BoUTFDistTrnRow)
                ' Rows.Add rejects a row that already belongs to this table or to another table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoUTFDistTrnRow(ByVal qEventTrxID As String, ByVal qEvtDeclareID As String, ByVal DistDE As Decimal, ByVal DistTaxableInc As Decimal, ByVal DistForeignTax As Decimal, ByVal DistLocalTax As Decimal, ByVal DistNonAllowExp As Decimal, ByVal DistNonTaxableInc As Decimal, ByVal UnitsBF As Decimal, ByVal DistUnits As Decimal, ByVal DistWTHTax As Decimal) As BoUTFDistTrnRow
                ' The cast works only if NewRow produces a BoUTFDistTrnRow through this table's
                ' row builder.
                Dim rowBoUTFDistTrnRow As BoUTFDistTrnRow = CType(Me.NewRow,BoUTFDistTrnRow)
                ' ItemArray assigns by position, so the eleven values must follow the table's
                ' column order; for example, the third argument, DistDE, becomes the third
                ' column's value, and reordering the parameters or the columns would put amounts
                ' in the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qEvtDeclareID, DistDE, DistTaxableInc, DistForeignTax, DistLocalTax, DistNonAllowExp, DistNonTaxableInc, UnitsBF, DistUnits, DistWTHTax}
                rowBoUTFDistTrnRow.ItemArray = columnValuesArray
                ' Rows.Add checks the table's constraints, so a value that breaks a key or null
                ' rule throws here and the row is not added.
                Me.Rows.Add(rowBoUTFDistTrnRow)
                Return rowBoUTFDistTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As BoUTFDistTrnRow
                ' Rows.Find searches the table's primary key, so this works only when that key is
                ' the single qEventTrxID column; it returns Nothing when no row matches and throws
                ' when the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),BoUTFDistTrnRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
