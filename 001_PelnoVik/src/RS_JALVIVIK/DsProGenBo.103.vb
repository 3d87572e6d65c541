' Defines part of a strongly typed DataSet: the end of one table class, which forwards row events
' and supplies its XML schema, and a complete second table with six columns. The second table
' builds its columns once in its constructor and keeps references to them in fields, and each path
' that makes a table without that constructor, such as cloning or deserializing, has to rebind
' those fields by column name. Row changes raised by the base DataTable are re-raised as typed
' events that carry the row already cast. The schema method adds the DataSet's schema to a shared
' XmlSchemaSet only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' The base call runs first so that the untyped DataTable.RowChanged event fires before
            ''' the typed one. The check against the event's backing field skips building the event
            ''' arguments when no handler is attached. The CType cast fails with
            ''' InvalidCastException if the row is not a LorvoVexPositionMstHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexPositionMstHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHstRowChanged(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This runs before the change is committed, so a handler of the typed Changing event
            ''' that throws stops the change from being applied, just as with the untyped event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPositionMstHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHstRowChanging(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so a handler that reads the
            ''' row's current values gets DeletedRowInaccessibleException; only original-version
            ''' values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionMstHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHstRowDeleted(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires before the delete takes effect, so handlers can still read the row's
            ''' current values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionMstHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionMstHstRowDeleting(Me, New LorvoVexPositionMstHstRowChangeEvent(CType(e.Row,LorvoVexPositionMstHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no pending delete is left for a later update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionMstHstRow(ByVal row As LorvoVexPositionMstHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML type for this table: any number of elements from the XML Schema
            ''' namespace, then one diffgram element, plus fixed attributes for the DataSet
            ''' namespace and the table type name. As a side effect it registers the DataSet's
            ''' schema in xs, skipping the add when an identical schema for the same target
            ''' namespace is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates child elements only where a matching schema is known
                ' and accepts the rest unchecked.
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The single required element from the diffgram namespace carries the table's rows
                ' and their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionMstHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The candidate schema is serialized into s1 once, and each schema already in the
                ' set for the same target namespace is serialized into s2 for a byte-by-byte
                ' comparison.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes from the last schema
                            ' cannot stay behind and spoil the length test.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the byte
                            ' loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step. The loop stops at the end of s1
                                ' or at the first differing byte. For two 10-byte streams that
                                ' differ at the fifth byte it stops with s1.Position = 5; if all
                                ' ten bytes match it stops at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the schema
                                ' is already registered and the type is returned without adding it
                                ' again.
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
                ' This is reached when no schema in the set has the same target namespace or when
                ' none matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' The column fields are filled by InitClass for a new table and by InitVars for a
            ''' cloned or deserialized one; the Column properties return them as they are.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnFreezeUnit As DataColumn
            
            Private columnCurrentUFV As DataColumn
            
            ''' <summary>
            ''' The public constructor builds the full schema. BeginInit and EndInit wrap InitClass
            ''' so that column setup is treated as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetCurrentEquityHoldingByFIFO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are set only where they differ from the owning DataSet, so otherwise they
            ''' keep following the DataSet. The source table has to belong to a DataSet, because
            ''' table.DataSet is dereferenced. This constructor adds no columns and leaves the
            ''' column fields unset.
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then points the column fields at those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrentUFVColumn() As DataColumn
                Get
                    Return Me.columnCurrentUFV
                End Get
            End Property
            
            ''' <summary>
            ''' Count only reflects Rows.Count. The Browsable(false) attribute keeps it out of
            ''' property grids.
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
            ''' The index goes straight to Rows, so a value outside 0 to Count - 1 throws there. The
            ''' cast to the typed row holds because NewRowFromBuilder creates every row of this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetCurrentEquityHoldingByFIFORow
                Get
                    Return CType(Me.Rows(index),pGetCurrentEquityHoldingByFIFORow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetCurrentEquityHoldingByFIFORowChanging As pGetCurrentEquityHoldingByFIFORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetCurrentEquityHoldingByFIFORowChanged As pGetCurrentEquityHoldingByFIFORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetCurrentEquityHoldingByFIFORowDeleting As pGetCurrentEquityHoldingByFIFORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetCurrentEquityHoldingByFIFORowDeleted As pGetCurrentEquityHoldingByFIFORowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpGetCurrentEquityHoldingByFIFORow on this same table.
            ''' DataTable refuses a row that already belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetCurrentEquityHoldingByFIFORow(ByVal row As pGetCurrentEquityHoldingByFIFORow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed by position, so their order has to match the column order set
            ''' in InitClass: qMasterID, qFundCode, qStockCode, UnitFaceValue, FreezeUnit,
            ''' CurrentUFV. Rows.Add then applies the table's constraints, such as the non-null
            ''' columns. The row is returned already attached to the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetCurrentEquityHoldingByFIFORow(ByVal qMasterID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal FreezeUnit As Decimal, ByVal CurrentUFV As Decimal) As pGetCurrentEquityHoldingByFIFORow
                Dim rowpGetCurrentEquityHoldingByFIFORow As pGetCurrentEquityHoldingByFIFORow = CType(Me.NewRow,pGetCurrentEquityHoldingByFIFORow)
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, UnitFaceValue, FreezeUnit, CurrentUFV}
                rowpGetCurrentEquityHoldingByFIFORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetCurrentEquityHoldingByFIFORow)
                Return rowpGetCurrentEquityHoldingByFIFORow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the columns, but
            ''' the new instance's fields are still unset. InitVars binds them to the copy's own
            ''' columns, not to this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pGetCurrentEquityHoldingByFIFODataTable = CType(MyBase.Clone,pGetCurrentEquityHoldingByFIFODataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs an empty table of the same type, for
            ''' example in Clone, so the result keeps the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pGetCurrentEquityHoldingByFIFODataTable()
            End Function
            
            ''' <summary>
            ''' The columns are looked up by name. A name that is not in the collection leaves its
            ''' field Nothing, and the matching Column property then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnCurrentUFV = MyBase.Columns("CurrentUFV")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column positions that ItemArray and the
            ''' value-based Add overload rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnFreezeUnit = New DataColumn("FreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                Me.columnCurrentUFV = New DataColumn("CurrentUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrentUFV)
                ' qMasterID, qFundCode, qStockCode and UnitFaceValue may not be null. The three
                ' string columns are limited to 100, 15 and 50 characters. FreezeUnit and
                ' CurrentUFV keep the default of allowing null and are marked ReadOnly.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnFreezeUnit.ReadOnly = true
                Me.columnCurrentUFV.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The new row is detached and takes the table's schema, but it is not in Rows until it
            ''' is passed to an Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetCurrentEquityHoldingByFIFORow() As pGetCurrentEquityHoldingByFIFORow
                Return CType(Me.NewRow,pGetCurrentEquityHoldingByFIFORow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why every row this table creates is a
            ''' pGetCurrentEquityHoldingByFIFORow. GetRowType below has to name the same type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetCurrentEquityHoldingByFIFORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetCurrentEquityHoldingByFIFORow)
            End Function
            
            ''' <summary>
            ''' The untyped event fires first, then the typed one, which is raised only when a
            ''' handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetCurrentEquityHoldingByFIFORowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetCurrentEquityHoldingByFIFORowChanged(Me, New pGetCurrentEquityHoldingByFIFORowChangeEvent(CType(e.Row,pGetCurrentEquityHoldingByFIFORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' A typed Changing handler that throws stops the pending change, as with the base
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetCurrentEquityHoldingByFIFORowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetCurrentEquityHoldingByFIFORowChanging(Me, New pGetCurrentEquityHoldingByFIFORowChangeEvent(CType(e.Row,pGetCurrentEquityHoldingByFIFORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers here see the row already in the Deleted state, so only its original-version
            ''' values can be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetCurrentEquityHoldingByFIFORowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetCurrentEquityHoldingByFIFORowDeleted(Me, New pGetCurrentEquityHoldingByFIFORowChangeEvent(CType(e.Row,pGetCurrentEquityHoldingByFIFORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row can still be read here because the delete has not yet taken effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetCurrentEquityHoldingByFIFORowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetCurrentEquityHoldingByFIFORowDeleting(Me, New pGetCurrentEquityHoldingByFIFORowChangeEvent(CType(e.Row,pGetCurrentEquityHoldingByFIFORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is taken out at once rather than marked Deleted, so a later update gets no
            ''' pending delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetCurrentEquityHoldingByFIFORow(ByVal row As pGetCurrentEquityHoldingByFIFORow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
