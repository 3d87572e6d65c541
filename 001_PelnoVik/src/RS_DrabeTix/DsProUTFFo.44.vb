' Defines strongly typed DataTable classes nested inside the DsProUTFFo DataSet. The first is a
' distribution transaction table keyed by the string qEventTrxID, with one more string ID and nine
' Decimal amounts, all required. The second is a table with a single qDate column. Column objects
' are created in InitClass and re-bound to cached fields by InitVars after cloning or
' deserialization. Rows come from NewRow, which the DataTable base routes through
' NewRowFromBuilder to get the typed row class, and base row notifications are re-raised as typed
' events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class BoUTFDistTrnDataTable
            Inherits TypedTableBase(Of BoUTFDistTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged handlers have run, carrying the
            ''' changed row cast to BoUTFDistTrnRow together with its DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowChanged As BoUTFDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still readable, before the base table
            ''' marks it deleted, so handlers can still inspect its field values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowDeleting As BoUTFDistTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is already in the Deleted state, so reading
            ''' its current values at that point throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFDistTrnRowDeleted As BoUTFDistTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoUTFDistTrnRow(ByVal row As BoUTFDistTrnRow)
                ' The row must have been created by this table's NewRow or NewBoUTFDistTrnRow.
                ' Rows.Add enforces the primary key and the non-null rules, so a duplicate
                ' qEventTrxID throws ConstraintException, and any Decimal left unset throws
                ' NoNullAllowedException; in either case the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoUTFDistTrnRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qEvtDeclareID As String,  _
                        ByVal DistDE As Decimal,  _
                        ByVal DistTaxableInc As Decimal,  _
                        ByVal DistForeignTax As Decimal,  _
                        ByVal DistLocalTax As Decimal,  _
                        ByVal DistNonAllowExp As Decimal,  _
                        ByVal DistNonTaxableInc As Decimal,  _
                        ByVal UnitsBF As Decimal,  _
                        ByVal DistUnits As Decimal,  _
                        ByVal DistWTHTax As Decimal) As BoUTFDistTrnRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowBoUTFDistTrnRow As BoUTFDistTrnRow = CType(Me.NewRow,BoUTFDistTrnRow)
                ' Values are matched to columns by position only, so this array must keep the
                ' exact order in which InitClass adds the columns. For example, swapping
                ' DistForeignTax and DistLocalTax here would store each amount in the other column
                ' without any error.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qEvtDeclareID, DistDE, DistTaxableInc, DistForeignTax, DistLocalTax, DistNonAllowExp, DistNonTaxableInc, UnitsBF, DistUnits, DistWTHTax}
                ' Assigning ItemArray converts each value to its column type, and string values
                ' are checked against the MaxLength limits. A qEventTrxID of 20 characters is
                ' rejected here, because its limit is 19.
                rowBoUTFDistTrnRow.ItemArray = columnValuesArray
                ' The row joins the table only at this point, and constraint violations surface
                ' here with the row left detached. Success raises the RowChanging and RowChanged
                ' events with the Add action.
                Me.Rows.Add(rowBoUTFDistTrnRow)
                Return rowBoUTFDistTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As BoUTFDistTrnRow
                ' Find searches on the primary key, which InitClass sets to qEventTrxID through
                ' the unique constraint flagged as primary key. The call returns Nothing when no
                ' row carries that ID, and a lookup such as FindByqEventTrxID("A1") matches only a
                ' row whose key is exactly "A1".
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),BoUTFDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the columns and constraints but no rows, and it builds the
                ' new instance through CreateInstance, so the result is a BoUTFDistTrnDataTable
                ' whose cached column fields are still empty.
                Dim cln As BoUTFDistTrnDataTable = CType(MyBase.Clone,BoUTFDistTrnDataTable)
                ' Without this call, the typed column properties of the clone would return Nothing
                ' even though the clone holds the columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table of the same type, as
                ' in Clone, so it must return this subclass and not a plain DataTable.
                Return New BoUTFDistTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. If a column with that name is absent, the indexer
                ' returns Nothing and the field stays Nothing, so the names here must match the
                ' ones InitClass uses.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnDistDE = MyBase.Columns("DistDE")
                Me.columnDistTaxableInc = MyBase.Columns("DistTaxableInc")
                Me.columnDistForeignTax = MyBase.Columns("DistForeignTax")
                Me.columnDistLocalTax = MyBase.Columns("DistLocalTax")
                Me.columnDistNonAllowExp = MyBase.Columns("DistNonAllowExp")
                Me.columnDistNonTaxableInc = MyBase.Columns("DistNonTaxableInc")
                Me.columnUnitsBF = MyBase.Columns("UnitsBF")
                Me.columnDistUnits = MyBase.Columns("DistUnits")
                Me.columnDistWTHTax = MyBase.Columns("DistWTHTax")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that the positional ItemArray in
                ' AddBoUTFDistTrnRow relies on. Element mapping makes each value a child element
                ' when the table is written as XML.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnDistDE = New DataColumn("DistDE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistDE)
                Me.columnDistTaxableInc = New DataColumn("DistTaxableInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistTaxableInc)
                Me.columnDistForeignTax = New DataColumn("DistForeignTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistForeignTax)
                Me.columnDistLocalTax = New DataColumn("DistLocalTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistLocalTax)
                Me.columnDistNonAllowExp = New DataColumn("DistNonAllowExp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistNonAllowExp)
                Me.columnDistNonTaxableInc = New DataColumn("DistNonTaxableInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistNonTaxableInc)
                Me.columnUnitsBF = New DataColumn("UnitsBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBF)
                Me.columnDistUnits = New DataColumn("DistUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistUnits)
                Me.columnDistWTHTax = New DataColumn("DistWTHTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistWTHTax)
                ' The last argument, True, makes this unique constraint the table's primary key,
                ' and FindByqEventTrxID depends on that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String limits are 19 characters for qEventTrxID and 20 for qEvtDeclareID. Longer
                ' values are rejected when they are assigned to a row.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                ' Each Decimal column refuses DBNull and has no default value, so every row must
                ' receive all nine amounts before it can be added.
                Me.columnDistDE.AllowDBNull = false
                Me.columnDistTaxableInc.AllowDBNull = false
                Me.columnDistForeignTax.AllowDBNull = false
                Me.columnDistLocalTax.AllowDBNull = false
                Me.columnDistNonAllowExp.AllowDBNull = false
                Me.columnDistNonTaxableInc.AllowDBNull = false
                Me.columnUnitsBF.AllowDBNull = false
                Me.columnDistUnits.AllowDBNull = false
                Me.columnDistWTHTax.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoUTFDistTrnRow() As BoUTFDistTrnRow
                ' Returns a detached row that has not yet been placed in Rows. It stays outside
                ' the table, and raises no row events, until AddBoUTFDistTrnRow or Rows.Add is
                ' called with it.
                Return CType(Me.NewRow,BoUTFDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, as do loads and merges that create rows, so every
                ' row this table creates is a BoUTFDistTrnRow.
                Return New BoUTFDistTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base uses this type when it creates arrays of rows, for example when it
                ' returns results from Select, so those arrays hold the typed row class.
                Return GetType(BoUTFDistTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before the typed ones.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the VB event is Nothing while no handler is
                ' attached, and the check then skips building the typed argument object.
                If (Not (Me.BoUTFDistTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoUTFDistTrnRowChanged(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as in OnRowChanged. A handler on either the untyped or the typed
                ' changing event that throws will cancel the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoUTFDistTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoUTFDistTrnRowChanging(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed on here is already deleted, so typed handlers should use only its
                ' RowState or its Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoUTFDistTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoUTFDistTrnRowDeleted(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This runs before the deletion takes effect, and an exception thrown by any
                ' handler here stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoUTFDistTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoUTFDistTrnRowDeleting(Me, New BoUTFDistTrnRowChangeEvent(CType(e.Row,BoUTFDistTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoUTFDistTrnRow(ByVal row As BoUTFDistTrnRow)
                ' Rows.Remove deletes the row and then accepts that change at once. The row is
                ' dropped outright and leaves no pending deletion for a later update to a data
                ' source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that describes this table when it is serialized on
                ' its own. The type is a sequence of two wildcards plus two fixed attributes that
                ' name the DataSet namespace and the table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProUTFFo is created here only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema can appear.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoUTFDistTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a schema whose target namespace is already in the set could duplicate it,
                ' so each schema already present for that namespace is compared with this one byte
                ' for byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written into it, so earlier
                            ' bytes cannot be left over when a shorter schema follows a longer
                            ' one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap test; two schemas whose written
                            ' sizes differ cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream and continues while
                                ' they match. It stops at the end of s1 or at the first byte that
                                ' differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the set holds no schema for the namespace or none of them
                ' matched byte for byte. In the second case, the set ends up with several schemas
                ' under the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fn_UTFSetProcessAccDateDataTable
            Inherits TypedTableBase(Of fn_UTFSetProcessAccDateRow)
            
            ''' <summary>
            ''' Cached reference to the qDate column, which qDateColumn returns. It stays Nothing
            ''' until the table's columns are initialized.
            ''' </summary>
            Private columnqDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor names the table and runs InitClass between
                ' BeginInit and EndInit, so the column setup is treated as a single
                ' initialization.
                MyBase.New
                Me.TableName = "fn_UTFSetProcessAccDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies the table-level settings from an existing table but no columns or rows.
                ' The source table must belong to a DataSet, because table.DataSet is read without
                ' a check for Nothing.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet. Otherwise the new table keeps inheriting them from
                ' whichever DataSet it joins.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from the serialization stream, and
                ' InitVars runs only after that restore.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDateColumn() As DataColumn
                Get
                    Return Me.columnqDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted,
                    ' so it can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_UTFSetProcessAccDateRow
                Get
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException, and the
                    ' cast assumes that every row was created by this table.
                    Return CType(Me.Rows(index),fn_UTFSetProcessAccDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Row events of this table are re-raised through these typed events, which carry the
            ''' row as fn_UTFSetProcessAccDateRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_UTFSetProcessAccDateRowChanging As fn_UTFSetProcessAccDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_UTFSetProcessAccDateRowChanged As fn_UTFSetProcessAccDateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_UTFSetProcessAccDateRowDeleting As fn_UTFSetProcessAccDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
