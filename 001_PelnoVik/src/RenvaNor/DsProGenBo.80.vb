' Defines typed ADO.NET table classes nested in the DsProGenBo DataSet, each fixing a table name
' and a strongly typed row class, so callers get typed rows, row lookup by index and typed row
' events instead of plain DataRow objects. The spUpdateTrnDefLCDNCDMatDate table declares no
' columns, since its InitClass and InitVars are empty, while the sp_BoHoldingCheck table keeps
' eight DataColumn fields exposed through read-only column properties. Each table class follows
' the same lifecycle: the public constructor sets the name and runs InitClass inside
' BeginInit/EndInit, while the deserialization constructor and Clone call InitVars. Row changes
' flow through the overridden On* methods, which run the base handling first and then raise the
' matching typed event. GetTypedTableSchema provides the XML schema used for XML serialization and
' adds the DataSet schema to the caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
        
        ''' <summary>
        ''' Sets TableName before InitClass, and the BeginInit/EndInit bracket defers constraint and
        ''' expression checks until setup ends. InitClass is empty here, so the table ends up with a
        ''' name and no columns.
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
        ''' Builds a typed table from an untyped one with the same settings. table.DataSet is read
        ''' without a check, so the source table must belong to a DataSet or this throws a
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet, so settings the source only inherited stay inherited on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by reference, so
            ' two equal cultures held in different objects count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are table-level settings with no DataSet default, so they
            ' are copied every time.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table's data from the serialized stream, and InitVars
        ''' then rebinds cached column fields. Here InitVars does nothing because this table caches
        ''' no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
        ''' Casts the untyped row to the typed row class. An index outside 0 to Count-1 throws from
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateTrnDefLCDNCDMatDateRow
            Get
                Return CType(Me.Rows(index),spUpdateTrnDefLCDNCDMatDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised only from the On* overrides below, after the base DataTable
        ''' handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowChanging As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowChanged As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowDeleting As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowDeleted As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table, so pass a row made by
        ''' NewspUpdateTrnDefLCDNCDMatDateRow that has not been added yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Because the table has no columns, a zero-length ItemArray matches the column count of
        ''' zero. The row is attached before it is returned, so the caller gets a row that is
        ''' already in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
            Dim rowspUpdateTrnDefLCDNCDMatDateRow As spUpdateTrnDefLCDNCDMatDateRow = CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspUpdateTrnDefLCDNCDMatDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUpdateTrnDefLCDNCDMatDateRow)
            Return rowspUpdateTrnDefLCDNCDMatDateRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows, building the new table through
        ''' CreateInstance, so the cast to this type succeeds. InitVars then rebinds any cached
        ''' column fields on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUpdateTrnDefLCDNCDMatDateDataTable = CType(MyBase.Clone,spUpdateTrnDefLCDNCDMatDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class when it needs a fresh table of this type, for example from
        ''' Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUpdateTrnDefLCDNCDMatDateDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds cached column fields after cloning or deserialization. The body is empty because
        ''' this table keeps no column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Called only from the public constructor to define columns. It is empty, so rows of this
        ''' table hold no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The returned row is detached. Pass it to AddspUpdateTrnDefLCDNCDMatDateRow to put it
        ''' into the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdateTrnDefLCDNCDMatDateRow() As spUpdateTrnDefLCDNCDMatDateRow
            Return CType(Me.NewRow,spUpdateTrnDefLCDNCDMatDateRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this override, which is why every row the table creates is an
        ''' spUpdateTrnDefLCDNCDMatDateRow and the casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUpdateTrnDefLCDNCDMatDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table creates, keeping it in line with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUpdateTrnDefLCDNCDMatDateRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, so the row is already changed when typed handlers see it.
        ''' The check on the event's backing field skips creating event arguments when no handler is
        ''' attached.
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
        ''' Runs before the change is committed. Base handlers run ahead of the typed event, and an
        ''' exception thrown by any handler stops the change.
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
        ''' By this point the row is in the Deleted state, so handlers that read current column
        ''' values get an exception.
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
        ''' Raised while the row can still be read, so handlers that need the row's values must use
        ''' this event rather than the Deleted one.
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
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so a
        ''' later adapter update does not see it as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdateTrnDefLCDNCDMatDateRow(ByVal row As spUpdateTrnDefLCDNCDMatDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XmlSchemaProviderAttribute asks for: an optional, unbounded
        ''' lax wildcard from the XML Schema namespace, followed by one required lax wildcard from
        ''' the diffgram namespace. Two fixed attributes name the DataSet namespace and this table
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so the diffgram element must appear exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdateTrnDefLCDNCDMatDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before adding, the method checks the set for a schema with the same target namespace
            ' and identical serialized bytes, so repeated calls do not add duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema already registered under that namespace is serialized and
                    ' compared with the DataSet's own serialized schema.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate is compared on its own bytes and nothing is
                        ' left over from the previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates with a different serialized length are skipped without a
                        ' byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or a pair of bytes differs.
                            ' For two 10-byte streams that first differ at the 4th byte, the loop
                            ' stops with s1.Position at 4, so the test below fails and the search
                            ' moves on to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 is fully read, the schema is treated as already present, and
                            ' the type is returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema has the target namespace or none matched byte for byte, so
            ' the DataSet schema is registered here.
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
        ''' Column fields cached by the table and returned by the matching *Column properties. Code
        ''' that reads them must run after they are assigned, or it gets Nothing.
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
        ''' Sets the table name before InitClass, and BeginInit/EndInit defer validation until
        ''' InitClass has finished.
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
        ''' Copies settings from an untyped table, which must belong to a DataSet, copying case
        ''' sensitivity, locale and namespace only where they differ from the DataSet.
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
        ''' Deserialization restores the data through the base constructor, and InitVars then
        ''' rebinds the cached column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each *Column property returns its cached field directly, with no lookup by name, so the
        ''' fields must stay in step with the table's Columns collection.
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
        ''' Same as Rows.Count, hidden from designer property grids.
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
        ''' Casts the stored row to sp_BoHoldingCheckRow. An out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoHoldingCheckRow
            Get
                Return CType(Me.Rows(index),sp_BoHoldingCheckRow)
            End Get
        End Property
        
        ''' <summary>
        ''' A typed row-changing event carrying an sp_BoHoldingCheckRow instead of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoHoldingCheckRowChanging As sp_BoHoldingCheckRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
