' Strongly typed DataSet table code for two tables nested in DsProGenBo: the first part finishes a
' table's typed row factory, row events and XML schema provider, and the second defines the
' pPriceChangeCheck table. Rows come from NewRowFromBuilder, so each row the table creates is the
' typed row class, and the event overrides and indexer can cast e.Row or Rows(index) without
' checking. The pPriceChangeCheck table caches one DataColumn field per column, and InitVars binds
' those fields by column name. InitVars must run again whenever a fresh instance gets its columns
' from somewhere else, as the deserialization constructor and Clone do, or the column accessors
' return Nothing. GetTypedTableSchema is the XmlSchemaProvider hook that describes the table to
' XML serialization and registers the enclosing dataset's schema once per schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Typed wrapper over DataTable.NewRow, which builds the row through the
            ''' NewRowFromBuilder override below, so the cast cannot fail; the row stays detached
            ''' until it is added to Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetDerHoldingSelectRow() As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory for every row it creates, whether through NewRow or
            ''' while loading data, so every row the table holds is of the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvLorvoVexPositionMstHstGetDerHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it needs to know or create the row class, such as
            ''' for typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so ordinary RowChanged handlers and internal bookkeeping
            ''' see the change before the typed event fires; the cast is safe because every row
            ''' comes from NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDerHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed, so a handler of the typed event that throws can
            ''' stop the change, the same as with the base RowChanging event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDerHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' e.Action is passed through unchanged, so handlers see the same DataRowAction the
            ''' base event reports.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDerHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDerHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove discards the row entirely rather than marking it Deleted,
            ''' so no pending delete stays in the table for a later update to send; call Delete on
            ''' the row to keep one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type with two element wildcards and two fixed attributes that name
            ''' the dataset namespace and this table's type name. It also makes sure the dataset's
            ''' own schema is in the set passed in, and adds it only when no byte-identical copy is
            ''' already there. The returned type is the same whether or not the schema was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace, so an
                ' inline schema may come before the data; Lax validates those elements only where
                ' a matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace, since
                ' MaxOccurs keeps its default of 1 and MinOccurs is set to 1, which carries the
                ' row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute comes from the dataset instance, so it follows
                ' whatever Namespace DsProGenBo sets up.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when the set already has schemas under the dataset's
                ' target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' is written into s2 after SetLength(0) empties it, so every comparison
                        ' starts from the same two byte images.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte loop
                            ' is skipped for them and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first pair that differs. With 10-byte
                                ' streams that differ at index 4, reading that pair leaves
                                ' s1.Position at 5, which is not 10, so this candidate is passed
                                ' over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already registered, so the type is
                                    ' returned without adding a second copy of the same namespace.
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
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' schema set then holds the dataset schema the returned type refers to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pPriceChangeCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of pPriceChangeCheckRow)
            
            ''' <summary>
            ''' Default constructor: sets the table name "pPriceChangeCheck" and runs InitClass
            ''' between BeginInit and EndInit, so setup work the table defers during initialization
            ''' is finished at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pPriceChangeCheck"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table but no columns or rows, so the
            ''' column fields stay Nothing until InitVars runs. CaseSensitive, Locale and Namespace
            ''' are copied only where they differ from the source table's DataSet, and otherwise
            ''' this table inherits them. The comparisons read table.DataSet, so the source table
            ''' must belong to a DataSet or a NullReferenceException follows.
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
            ''' Deserialization constructor: the base restores columns and rows from the serialized
            ''' data, then InitVars binds the cached column fields to those restored columns;
            ''' without it every column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return fields cached by InitVars instead of looking the column
            ''' up by name on each call, so they reflect the Columns collection only as of the last
            ''' InitVars call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFCorpEventColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnABFCorpEvent
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MV_1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMV_1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceFC_1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceFC_1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceSC_1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceSC_1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UFV_1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUFV_1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGain_1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGain_1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MV_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMV_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceFC_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceFC_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceSC_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceSC_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UFV_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUFV_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGain_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGain_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFChangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnABFChange
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceChangeFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceChangeFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceChangeSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceChangeSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AlertColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAlert
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count, including detached-state rules of DataRowCollection;
            ''' Browsable(false) hides it from designer property grids.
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
            ''' Typed indexer over Rows; an index below 0 or at or past Count makes the row
            ''' collection throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pPriceChangeCheckRow
                Get
                    Return CType(Me.Rows(index),pPriceChangeCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Events carrying the typed row and DataRowAction, so subscribers get a
            ''' pPriceChangeCheckRow without casting e.Row themselves.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowChanging As pPriceChangeCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowChanged As pPriceChangeCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowDeleting As pPriceChangeCheckRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowDeleted As pPriceChangeCheckRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be in a table;
            ''' DataRowCollection.Add throws ArgumentException otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpPriceChangeCheckRow(ByVal row As pPriceChangeCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, and returns the attached row. The numeric
            ''' parameters are value types and cannot be Nothing, so this overload never stores
            ''' DBNull in those columns; to leave one empty, build the row yourself and add it with
            ''' the other overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpPriceChangeCheckRow( _
                        ByVal qStockCode As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal Description As String,  _
                        ByVal ABFCorpEvent As String,  _
                        ByVal MV_1 As Decimal,  _
                        ByVal PriceFC_1 As Decimal,  _
                        ByVal PriceSC_1 As Decimal,  _
                        ByVal UFV_1 As Decimal,  _
                        ByVal ValGain_1 As Decimal,  _
                        ByVal MV_2 As Decimal,  _
                        ByVal PriceFC_2 As Decimal,  _
                        ByVal PriceSC_2 As Decimal,  _
                        ByVal UFV_2 As Decimal,  _
                        ByVal ValGain_2 As Decimal,  _
                        ByVal ABFChange As Double,  _
                        ByVal PriceChangeFC As Double,  _
                        ByVal PriceChangeSC As Double,  _
                        ByVal Alert As Integer) As pPriceChangeCheckRow
                Dim rowpPriceChangeCheckRow As pPriceChangeCheckRow = CType(Me.NewRow,pPriceChangeCheckRow)
                ' ItemArray assigns by position, so this order has to match the table's column
                ' order. With 18 values, qStockCode goes to index 0, MV_1 to index 4 and Alert to
                ' index 17; reordering either side without the other silently puts values in the
                ' wrong columns, or throws ArgumentException where a value cannot be converted to
                ' the column type.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qAssetClass, Description, ABFCorpEvent, MV_1, PriceFC_1, PriceSC_1, UFV_1, ValGain_1, MV_2, PriceFC_2, PriceSC_2, UFV_2, ValGain_2, ABFChange, PriceChangeFC, PriceChangeSC, Alert}
                rowpPriceChangeCheckRow.ItemArray = columnValuesArray
                ' Adding runs constraint checks and raises the RowChanging and RowChanged events;
                ' if that throws, the row stays detached and is not returned.
                Me.Rows.Add(rowpPriceChangeCheckRow)
                Return rowpPriceChangeCheckRow
            End Function
            
            ''' <summary>
            ''' The base Clone makes the new table through CreateInstance, so the cast to this type
            ''' holds, and copies the schema but no rows. The copy's columns are new objects, so
            ''' InitVars has to bind the cached fields again on the clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pPriceChangeCheckDataTable = CType(MyBase.Clone,pPriceChangeCheckDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class whenever it needs a blank table of the same type, as in Clone
            ''' and Copy; returning the plain DataTable here would break the cast in Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pPriceChangeCheckDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached field to the column with that exact name. A name missing from
            ''' Columns leaves its field Nothing and the matching property then returns Nothing, so
            ''' a renamed column needs the string here changed too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnABFCorpEvent = MyBase.Columns("ABFCorpEvent")
                Me.columnMV_1 = MyBase.Columns("MV_1")
                Me.columnPriceFC_1 = MyBase.Columns("PriceFC_1")
                Me.columnPriceSC_1 = MyBase.Columns("PriceSC_1")
                Me.columnUFV_1 = MyBase.Columns("UFV_1")
                Me.columnValGain_1 = MyBase.Columns("ValGain_1")
                Me.columnMV_2 = MyBase.Columns("MV_2")
                Me.columnPriceFC_2 = MyBase.Columns("PriceFC_2")
                Me.columnPriceSC_2 = MyBase.Columns("PriceSC_2")
                Me.columnUFV_2 = MyBase.Columns("UFV_2")
                Me.columnValGain_2 = MyBase.Columns("ValGain_2")
                Me.columnABFChange = MyBase.Columns("ABFChange")
                Me.columnPriceChangeFC = MyBase.Columns("PriceChangeFC")
                Me.columnPriceChangeSC = MyBase.Columns("PriceChangeSC")
                Me.columnAlert = MyBase.Columns("Alert")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
