' Defines, inside the DsProGenBo DataSet, two strongly typed DataTable classes whose rows are
' exposed as spXenosFWDMaturityReconRow and BoAAAPHMTempTrnRow instead of plain DataRow. Each
' table works through the standard DataTable hooks: NewRowFromBuilder and GetRowType make every
' row the base class creates a typed row, CreateInstance and InitVars keep clones and deserialized
' copies typed, and the On* overrides re-raise the base row events as typed events. Both classes
' carry XmlSchemaProvider attributes so XML serialization asks GetTypedTableSchema for a schema.
' That schema refers to the whole DsProGenBo schema, which is added at most once per schema set
' when an equal copy is found. Option Strict Off below permits implicit narrowing conversions and
' late binding in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XmlSerializer call the shared GetTypedTableSchema
        ''' method to get this table's XML type instead of reflecting over its members; Serializable
        ''' allows binary serialization through the protected constructor below.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spXenosFWDMaturityReconDataTable
            Inherits Global.System.Data.TypedTableBase(Of spXenosFWDMaturityReconRow)
            
            ''' <summary>
            ''' Builds a standalone table: BeginInit and EndInit bracket InitClass so schema setup
            ''' is applied as one batch, and the fixed TableName is what the DataSet and XML use to
            ''' find this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spXenosFWDMaturityRecon"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table that must belong to a DataSet, since
            ''' table.DataSet is dereferenced. CaseSensitive, Locale and Namespace are copied only
            ''' when they differ from the owning DataSet, so values the table merely inherits keep
            ''' following whatever DataSet this copy joins.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names via ToString rather than by
                ' reference, so two separate CultureInfo objects for the same culture count as
                ' equal and nothing is copied.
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
            ''' Deserialization path: the base constructor restores rows and schema from the
            ''' serialized data, then InitVars refreshes any cached members so they match the
            ''' restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids; the value is simply the
            ''' live row count, so it changes as rows are added or removed.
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
            ''' Index must be between 0 and Count - 1 or the underlying row collection throws. The
            ''' cast succeeds because NewRowFromBuilder makes every row in this table a
            ''' spXenosFWDMaturityReconRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spXenosFWDMaturityReconRow
                Get
                    Return CType(Me.Rows(index),spXenosFWDMaturityReconRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised by the OnRowChanging,
            ''' OnRowChanged, OnRowDeleting and OnRowDeleted overrides below with the row already
            ''' cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanging As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanged As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleting As spXenosFWDMaturityReconRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleted As spXenosFWDMaturityReconRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already created, normally through
            ''' NewspXenosFWDMaturityReconRow; the base collection rejects rows that belong to
            ''' another table or are already added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The table defines no columns in its
            ''' InitClass, so the value array is empty and the new row carries no data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Dim rowspXenosFWDMaturityReconRow As spXenosFWDMaturityReconRow = CType(Me.NewRow,spXenosFWDMaturityReconRow)
                ' New Object(-1) {} is a zero-length array, since the bound -1 means no elements;
                ' assigning it to ItemArray leaves every column at its default.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspXenosFWDMaturityReconRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspXenosFWDMaturityReconRow)
                Return rowspXenosFWDMaturityReconRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, which is why the cast to this
            ''' type succeeds; InitVars then points any cached members at the clone's own columns,
            ''' not the original's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spXenosFWDMaturityReconDataTable = CType(MyBase.Clone,spXenosFWDMaturityReconDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh empty table of the same kind, in
            ''' Clone and in similar copy operations, so copies stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spXenosFWDMaturityReconDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds cached members after the column set is created elsewhere, as in Clone and
            ''' deserialization; this table caches nothing, so there is nothing to do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Run once from the public constructor between BeginInit and EndInit to define the
            ''' table's schema; no columns are added for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's schema; it is not part of Rows until
            ''' passed to AddspXenosFWDMaturityReconRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Return CType(Me.NewRow,spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this hook, so every row this table creates, including those
            ''' made while loading data, is a spXenosFWDMaturityReconRow; the casts in Item and the
            ''' event overrides depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spXenosFWDMaturityReconRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces, for example when it builds
            ''' row arrays in Select.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first so plain RowChanged subscribers are notified before typed
            ''' ones. The typed event arguments are allocated only when at least one typed handler
            ''' is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spXenosFWDMaturityReconRowChangedEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowChanged(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spXenosFWDMaturityReconRowChangingEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowChanging(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spXenosFWDMaturityReconRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowDeleted(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spXenosFWDMaturityReconRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spXenosFWDMaturityReconRowDeleting(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it deleted, so no
            ''' Deleted row remains for a later AcceptChanges or update to process.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type XmlSerializer uses for this table: a sequence with any
            ''' number of elements from the XML Schema namespace followed by one required diffgram
            ''' element, plus fixed namespace and tableTypeName attributes. The full DsProGenBo
            ''' schema is added to xs unless an equal copy is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance, used only to read the DataSet namespace and
                ' produce its serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so inline
                ' schema elements may repeat any number of times.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the DataSet's namespace, so the serialized table identifies which
                ' DataSet schema it belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spXenosFWDMaturityReconDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's complete schema, whose target namespace decides whether the set
                ' may already hold a copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace can duplicate this one, so the byte
                ' comparison is skipped when the namespace is absent and the schema is simply
                ' added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once; each candidate schema in the
                        ' set is then written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before writing each candidate so bytes from the previous
                            ' candidate cannot extend or mix into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test; only candidates with the same
                            ' byte count get the byte scan. For example, a 1200-byte candidate is
                            ' skipped at once when s1 holds 1180 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first byte pair that
                                ' differs or at the end of s1; the loop body is empty because
                                ' ReadByte itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match: an equal schema is
                                ' already in the set, so the type is returned without adding
                                ' another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every path, including the early return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no equal schema was found, whether the namespace was absent or
                ' every candidate differed, so the set can end up holding more than one schema
                ' with this namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Cached column objects, one per table column, returned by the matching Column
            ''' properties so callers can read and write row values by DataColumn rather than by
            ''' name lookup.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnExtFundCode As Global.System.Data.DataColumn
            
            Private columnExtStockCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnExtUFV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the fixed table name BoAAAPHMTempTrn and brackets InitClass with BeginInit and
            ''' EndInit, the same construction order as the table above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAPHMTempTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rules as the other table: the source must belong to a DataSet, and
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from that
            ''' DataSet's values.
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
            ''' The base constructor restores schema and rows from serialized data; InitVars must
            ''' follow so the cached column fields refer to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached DataColumn, so its value depends on InitVars
            ''' having run after construction, cloning or deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this out of designer property grids; the value is the current
            ''' number of rows in Rows.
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
            ''' Index must lie between 0 and Count - 1; the cast yields the typed row class for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMTempTrnRow
                Get
                    Return CType(Me.Rows(index),BoAAAPHMTempTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table; handlers receive the sender and a
            ''' BoAAAPHMTempTrnRowChangeEvent argument through the
            ''' BoAAAPHMTempTrnRowChangeEventHandler delegate.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanging As BoAAAPHMTempTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanged As BoAAAPHMTempTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
