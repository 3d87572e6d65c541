' Defines part of the typed DsProGenBo DataSet as three nested DataTable classes, each bound to
' its own row type. LorvoVexCashFXAvgCostHstDataTable and spGenCashFXAvgCostDataTable each have a
' shared GetTypedTableSchema method that describes the table to XML serialization. That method
' also adds the whole DsProGenBo schema to the caller's XmlSchemaSet unless a byte-identical copy
' is already there. spGenCashFXAvgCostDataTable has no columns, so its rows carry empty item
' arrays. Its OnRow* overrides pass the standard DataTable notifications on as typed events.
' spGetPortHoldingMatchDataTable keeps DataColumn fields behind read-only accessors, so callers
' can reach its columns without looking them up by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of two wildcards plus two
            ''' fixed attributes. Along the way it makes sure the dataset's full schema is in xs
            ''' exactly once. An identical schema already present under the same target namespace
            ''' makes the method return early without adding anything, so repeated calls with one
            ''' set do not register duplicates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read the namespace and the
                ' serializable schema that every table of this dataset shares.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, so an inline schema may or may not come before the data. Lax
                ' processing validates such content only where a declaration is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, and MaxOccurs keeps
                ' its XSD default of 1. The serialized table content is therefore expected in
                ' diffgram form.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' A fixed "namespace" attribute ties the type to the dataset namespace, so readers
                ' can match it with the schema added to xs below.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed table type name lets a consumer map the XML type back to this exact
                ' table class. The spGen copy of this method sets its own class name here.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexCashFXAvgCostHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Takes the dataset's schema object. Its TargetNamespace is the key used to look
                ' for existing copies in xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for that namespace is a comparison needed.
                ' Otherwise control falls straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and every candidate in xs
                        ' is compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written. Without this, bytes
                            ' left over from a longer earlier schema would stay at the end and
                            ' throw off the length check and the compare.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Schemas of different sizes
                            ' cannot be identical, so the byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because Write left them positioned at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams in step, and each ReadByte advances its
                                ' stream by one. The loop ends at the first mismatch or when s1 is
                                ' exhausted. For example, with two 10-byte schemas that differ at
                                ' the fourth byte, s1 stops at position 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' changing xs. In the 10-byte example, a stop at position 4 means
                                ' no match, and the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path: the early
                        ' return, the normal exit and an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs had the dataset's target namespace or none matched
                ' byte for byte. The dataset schema is added, then the same type object is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spGenCashFXAvgCostDataTable
            Inherits TypedTableBase(Of spGenCashFXAvgCostRow)
            
            ''' <summary>
            ''' The parameterless constructor names the table. It runs InitClass between BeginInit
            ''' and EndInit so that any setup is applied as one batch. InitClass is empty here, so
            ''' the table starts with no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenCashFXAvgCost"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are assigned only when they differ from the owning dataset; otherwise they
            ''' stay at their defaults. The code reads table.DataSet, so the source table must
            ''' belong to a dataset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString names rather than by reference, so
                ' two culture objects with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the dataset settings are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the table, then InitVars runs to
            ''' rebind any cached column references. InitVars is empty for this column-less table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the number of rows in Rows, including rows marked deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenCashFXAvgCostRow
                Get
                    ' The typed indexer casts the row at the given position. An index outside 0 to
                    ' Count-1 throws from Rows.
                    Return CType(Me.Rows(index),spGenCashFXAvgCostRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow* overrides below, each after
            ''' the matching base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanging As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanged As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleting As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleted As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' Appends a row the caller built, normally one obtained from
                ' NewspGenCashFXAvgCostRow so that it belongs to this table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                ' Creates, fills and appends a row in one call. New Object(-1) {} is a zero-length
                ' array, which matches the zero columns this table defines.
                Dim rowspGenCashFXAvgCostRow As spGenCashFXAvgCostRow = CType(Me.NewRow,spGenCashFXAvgCostRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenCashFXAvgCostRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenCashFXAvgCostRow)
                Return rowspGenCashFXAvgCostRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast to the typed
                ' table holds. InitVars then rebinds cached column references on the clone.
                Dim cln As spGenCashFXAvgCostDataTable = CType(MyBase.Clone,spGenCashFXAvgCostDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here makes Clone and Copy produce
                ' spGenCashFXAvgCostDataTable instances rather than plain DataTables.
                Return New spGenCashFXAvgCostDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                ' NewRow goes through NewRowFromBuilder below, which is why the cast to the typed
                ' row succeeds. The row is detached until it is added.
                Return CType(Me.NewRow,spGenCashFXAvgCostRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The hook where every new row of this table becomes a spGenCashFXAvgCostRow.
                Return New spGenCashFXAvgCostRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, which uses it when it allocates
                ' rows.
                Return GetType(spGenCashFXAvgCostRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first. The typed event is raised only when a handler
                ' is attached, which the event's backing field (the name ending in Event) shows.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenCashFXAvgCostRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanged(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern before a change is committed. Handlers see the typed row and the
                ' DataRowAction.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenCashFXAvgCostRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanging(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is marked deleted, again with the row cast to the typed
                ' class.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleted(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a deletion, with the base notification running ahead of the typed
                ' event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleting(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' Rows.Remove takes the row out of the collection at once, rather than marking it
                ' deleted for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema procedure as the LorvoVexCashFXAvgCostHstDataTable version, including
            ''' the byte comparison and the add-once behaviour. Only the tableTypeName value
            ''' differs. The XmlSchemaProviderAttribute on this class points serialization at this
            ''' method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This class's own name is written into the fixed attribute, so the XML type
                ' identifies spGenCashFXAvgCostDataTable.
                attribute2.FixedValue = "spGenCashFXAvgCostDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The same byte-by-byte match as in the other table's method: a
                                ' stop before the end of s1 rejects that candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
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
                ' The dataset schema is added here only when no identical copy was found under its
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' Cached column references, one per result column. The typed accessors below return
            ''' them directly, with no lookup by column name.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnAdjUFV As DataColumn
            
            Private columnCurUFV As DataColumn
            
            Private columnExtUFV As DataColumn
            
            Private columnDiffCheck As DataColumn
            
            Private columnExtFundCode As DataColumn
            
            Private columnExtStockCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnSecDesc As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnMatchStatus As DataColumn
            
            ''' <summary>
            ''' Names the table and runs InitClass inside a BeginInit/EndInit batch, as the other
            ''' table's constructor does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetPortHoldingMatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table settings from an existing table under the same rules as
            ''' spGenCashFXAvgCostDataTable: dataset-level values are overridden only where they
            ''' differ. table.DataSet must not be Nothing.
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' After the base deserializes the table, InitVars runs so that the column fields point
            ''' at the restored columns rather than staying unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each *Column property returns its cached field as it is, so it reflects whatever the
            ''' constructors and InitVars last assigned.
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
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the AdjUFV column object rather than any value, for use in expressions,
            ''' filters or typed row access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdjUFVColumn() As DataColumn
                Get
                    Return Me.columnAdjUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurUFVColumn() As DataColumn
                Get
                    Return Me.columnCurUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DiffCheck column object in the same way as the other accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiffCheckColumn() As DataColumn
                Get
                    Return Me.columnDiffCheck
                End Get
            End Property
            
            ''' <summary>
            ''' The Ext-prefixed columns have their own accessors, separate from the q-prefixed code
            ''' columns above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecDescColumn() As DataColumn
                Get
                    Return Me.columnSecDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the StockCurrency column field in the same way as the accessors above it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
