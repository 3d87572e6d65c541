' Defines two typed DataTable classes nested in the DsProGenBo DataSet, each paired with its own
' row type so callers read rows and columns without casts. The first table's constructor names the
' table and runs its setup between BeginInit and EndInit. Its NewRowFromBuilder override makes
' every row it creates a spXenosFWDMaturityReconRow, which the add, new-row and indexer members
' then cast to. Row change and delete notifications pass through the base DataTable first and are
' then raised again as typed events. A shared schema provider returns the XML schema type for the
' table and adds the DataSet's schema to the caller's schema set unless its byte comparison finds
' a matching copy there; the second table keeps one field per column and exposes each through a
' read-only property.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Holds rows, events and XML schema support for the spXenosFWDMaturityRecon table; the
        ''' XmlSchemaProvider attribute makes XML serialization call GetTypedTableSchema to describe
        ''' this type instead of reflecting over it.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spXenosFWDMaturityReconDataTable
            Inherits System.Data.TypedTableBase(Of spXenosFWDMaturityReconRow)
            
            ''' <summary>
            ''' Default constructor, also reached through CreateInstance; it fixes the table name
            ''' that the DataSet and its XML output use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spXenosFWDMaturityRecon"
                ' InitClass must stay between BeginInit and EndInit, so that any schema it sets up
                ' is applied together when EndInit completes initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an untyped one by copying its settings; no rows or columns
            ''' are copied here. table.DataSet must not be Nothing, because each comparison below
            ''' reads the owning DataSet's settings and would throw a NullReferenceException
            ''' otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the DataSet's value, so a
                ' table that simply follows its DataSet's setting is not pinned to the current
                ' value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by the culture names ToString returns, e.g. "en-US" against
                ' "en-US" counts as equal and the locale is left unset here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is set explicitly only when the source table
                ' overrides its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no such rule and are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base class restores the table from the serialized
            ''' data, then InitVars runs; for this table InitVars has no body.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(False) hides the count from designer property grids; the value is read
            ''' from Rows on each call, so it follows rows as they are added or removed.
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
            ''' Typed indexer; an index outside 0 to Count-1 throws from the Rows collection, and
            ''' the cast succeeds for rows this table created, since NewRowFromBuilder builds them
            ''' as spXenosFWDMaturityReconRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spXenosFWDMaturityReconRow
                Get
                    Return CType(Me.Rows(index),spXenosFWDMaturityReconRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base DataTable row events and are raised from the
            ''' OnRow overrides below, after the base handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanging As spXenosFWDMaturityReconRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowChanged As spXenosFWDMaturityReconRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleting As spXenosFWDMaturityReconRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spXenosFWDMaturityReconRowDeleted As spXenosFWDMaturityReconRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from NewspXenosFWDMaturityReconRow; Rows.Add throws if the row
            ''' already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, sets its values and adds it in one call. New Object(-1) {} is a
            ''' zero-length array, matching a table whose InitClass adds no columns, so the row is
            ''' added with no values set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Dim rowspXenosFWDMaturityReconRow As spXenosFWDMaturityReconRow = CType(Me.NewRow,spXenosFWDMaturityReconRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspXenosFWDMaturityReconRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspXenosFWDMaturityReconRow)
                Return rowspXenosFWDMaturityReconRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance built through CreateInstance;
            ''' InitVars then runs on the copy so that its own fields, not the source's, are the
            ''' ones set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spXenosFWDMaturityReconDataTable = CType(MyBase.Clone,spXenosFWDMaturityReconDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a new empty instance, as in Clone, so the
            ''' result keeps this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spXenosFWDMaturityReconDataTable()
            End Function
            
            ''' <summary>
            ''' Called after cloning and after deserialization to set cached column fields; this
            ''' table keeps none, so the body is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called from the public constructor between BeginInit and EndInit; it adds no
            ''' columns, so the table starts with an empty schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row carrying the table's schema; it is not in Rows until passed
            ''' to AddspXenosFWDMaturityReconRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
                Return CType(Me.NewRow,spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this to build each row, which is why rows from this table can
            ''' be cast to the typed row class elsewhere in the class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spXenosFWDMaturityReconRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table uses, for example when it creates
            ''' arrays of rows such as the results of Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spXenosFWDMaturityReconRow)
            End Function
            
            ''' <summary>
            ''' In each of the four overrides the base call comes first, so untyped handlers run
            ''' before the typed event; the cast on e.Row relies on the row having been built by
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spXenosFWDMaturityReconRowChanged(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so an exception thrown by a handler of the typed
            ''' Changing event stops the change, just as one from a base handler would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spXenosFWDMaturityReconRowChanging(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked deleted; reading its Current values at this
            ''' point throws, so handlers must read the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spXenosFWDMaturityReconRowDeleted(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the delete is applied, while the row's current values can still be
            ''' read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spXenosFWDMaturityReconRowDeleting(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending deletion is left for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type that accepts any number of XML Schema elements followed by one
            ''' diffgram element, and pins the DataSet namespace and table type name as fixed
            ''' attributes. It then registers the DataSet schema in xs unless a matching copy is
            ''' already there; the same type object is returned either way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created here only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or more schema elements,
                ' since the Xml.Schema API expresses an unbounded count as Decimal.MaxValue.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements when a schema for them is available and
                ' accepts them otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value pins each attribute, so a document that gives another namespace or
                ' table type name does not validate against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spXenosFWDMaturityReconDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' xs.Contains checks whether any schema for the DataSet schema's target namespace
                ' is already registered; only then is the byte comparison below needed.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the DataSet schema bytes once. s2 is reused for each candidate
                    ' and emptied with SetLength(0) before every write, so bytes from an earlier
                    ' candidate never remain.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs can hold several schemas for one namespace; each is written out in
                        ' turn and compared with the DataSet schema until one matches.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of a different size is
                            ' skipped without reading bytes; e.g. a 120-byte candidate against a
                            ' 118-byte s1 moves straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step, and each ReadByte
                                ' advances its stream by one. With two 3-byte streams whose bytes
                                ' agree, the loop reads three pairs and stops with s1.Position = 3
                                ' = s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1 the schema counts as already
                                ' present, so the method returns without adding dsSchema; the
                                ' Finally block still closes both streams on this return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return and any
                        ' exception, so both memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or when no candidate passed the
                ' comparison; the DataSet schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn for one column, and the matching read-only
            ''' property returns it without a by-name lookup in Columns.
            ''' </summary>
            Private columnValueDate As System.Data.DataColumn
            
            Private columnExtFundCode As System.Data.DataColumn
            
            Private columnExtStockCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnExtUFV As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name and runs InitClass between BeginInit and EndInit, as the first
            ''' table's constructor does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAPHMTempTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Follows the same copying rules as the first table: case sensitivity, locale and
            ''' namespace only when they differ from the owning DataSet, which must not be Nothing,
            ''' while prefix and capacity are always copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            ''' The base class restores the table from the serialized data before InitVars runs, so
            ''' any column fields InitVars sets can only point to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored field itself rather than looking the column up by name, so it
            ''' yields whatever column the field currently holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like the properties above, this returns the stored column field unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            ''' <summary>
            ''' Row count read from Rows on each call and hidden from property grids, as in the
            ''' first table.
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
            ''' Typed indexer over Rows; an index outside 0 to Count-1 throws from the collection,
            ''' and the cast expects each row to be a BoAAAPHMTempTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMTempTrnRow
                Get
                    Return CType(Me.Rows(index),BoAAAPHMTempTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging and RowChanged events, delivered to
            ''' handlers of type BoAAAPHMTempTrnRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanging As BoAAAPHMTempTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowChanged As BoAAAPHMTempTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
