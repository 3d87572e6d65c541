' Part of a typed DataSet: it adds an XML schema method to pBoAAAPHMSettLegSelectByCPCodeDataTable
' and defines BoAAAPHMSettleLegCalsavoDataTable, a five-column table keyed on the pair qCPCode and
' qTrnCode. Rows are created through NewRow, whose NewRowFromBuilder override makes each one a
' BoAAAPHMSettleLegCalsavoRow. They are then filled and added with the typed Add methods, and
' Rows.Add checks the table's constraints. The column fields are state shared by the whole class:
' InitClass creates them for a new table, while the serialization constructor and Clone must call
' InitVars to bind them again by name before any column property is read. Both GetTypedTableSchema
' methods describe their table to XML serialization as a diffgram wrapper, and they skip adding
' the DataSet schema to the caller's set when a copy already there matches it byte for byte.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAPHMSettLegSelectByCPCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAPHMSettLegSelectByCPCodeRow)
            
            ''' <summary>
            ''' Same schema publishing as BoAAAPHMSettleLegCalsavoDataTable.GetTypedTableSchema. Only
            ''' the fixed tableTypeName differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance supplies both the namespace for the fixed attribute and
                ' the schema compared and added below, because a Shared method has no caller's
                ' DataSet to read them from.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates content against a schema only where one is available
                ' and passes over the rest, so the inline schema and the diffgram can carry
                ' elements that this type does not declare.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAPHMSettLegSelectByCPCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds a schema for the DataSet's target
                ' namespace. Otherwise nothing is compared and the schema goes straight to xs.Add
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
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
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, so the loop stops at
                                ' the first pair of differing bytes or when s1 runs out. The
                                ' lengths were already checked equal, so s2 cannot run out first.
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
                ' Reached when the namespace was absent or no stored schema passed the byte test,
                ' so xs receives the DataSet schema. An early Return from the loop leaves xs
                ' unchanged.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class BoAAAPHMSettleLegCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMSettleLegCalsavoRow)
            
            ''' <summary>
            ''' The five column fields are set by InitClass for a new table and by InitVars after
            ''' deserialization or cloning. Until one of those runs, the column properties below
            ''' return Nothing.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnSettleLeg As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass adds the columns and Constraint1. BeginInit and
                ' EndInit enclose that setup so the table is in its initialising state while the
                ' schema is built.
                Me.TableName = "BoAAAPHMSettleLegCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but no columns or rows. The source
            ''' table must belong to a DataSet, because that DataSet's properties are read. No
            ''' columns are created here, so the column fields stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet, so values equal to the DataSet's are still inherited
                ' from whichever DataSet this table joins. For example, with a DataSet locale of
                ' en-US, a table locale of en-US is not copied, while fr-FR would be.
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
            ''' Used when the table is deserialized from binary form. The base constructor rebuilds
            ''' the columns and rows from info, and InitVars has to follow so that the column fields
            ''' point at those rebuilt columns instead of staying Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field bound by InitClass or InitVars, so callers
            ''' can pass a DataColumn to row indexers instead of looking a column up by its name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleLegColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleLeg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows that are marked Deleted until their changes are
            ''' accepted, so Count can include rows whose current values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMSettleLegCalsavoRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                    ' BoAAAPHMSettleLegCalsavoRow. An index outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),BoAAAPHMSettleLegCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On* overrides below, after the matching base
            ''' DataTable event, with the row already cast to BoAAAPHMSettleLegCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanging As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanged As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleting As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleted As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                ' The row must come from this table's NewBoAAAPHMSettleLegCalsavoRow and must not
                ' already belong to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Values are assigned by position, so the
            ''' array must follow the column order set in InitClass: qCPCode, qTrnCode, SettleLeg,
            ''' KeyInDate, KeyInBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMSettleLegCalsavoRow( _
                        ByVal qCPCode As String,  _
                        ByVal parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As pBoAAAPHMSettLegSelectByCPCodeRow,  _
                        ByVal SettleLeg As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As BoAAAPHMSettleLegCalsavoRow
                Dim rowBoAAAPHMSettleLegCalsavoRow As BoAAAPHMSettleLegCalsavoRow = CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, Nothing, SettleLeg, KeyInDate, KeyInBy}
                If (Not (parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo) Is Nothing) Then
                    ' qTrnCode is read from column index 1 of the parent row, by position and not
                    ' by name, so it takes whatever column is second in that table. Without a
                    ' parent the slot stays Nothing, and qTrnCode must still meet its non-null
                    ' rule when the row is added.
                    columnValuesArray(1) = parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo(1)
                End If
                rowBoAAAPHMSettleLegCalsavoRow.ItemArray = columnValuesArray
                ' Constraint1 is checked here. For example, adding qCPCode "A1" with qTrnCode "01"
                ' a second time throws a ConstraintException, and the row is not added.
                Me.Rows.Add(rowBoAAAPHMSettleLegCalsavoRow)
                Return rowBoAAAPHMSettleLegCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCPCodeqTrnCode(ByVal qCPCode As String, ByVal qTrnCode As String) As BoAAAPHMSettleLegCalsavoRow
                ' Rows.Find searches the primary key set by Constraint1, with the values in key
                ' order, qCPCode then qTrnCode. It returns Nothing when no row matches, so
                ' FindByqCPCodeqTrnCode("A1", "01") is Nothing until such a row has been added.
                Return CType(Me.Rows.Find(New Object() {qCPCode, qTrnCode}),BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance. InitVars then binds the
                ' copy's column fields by name to the columns that the copy holds, so they do not
                ' point at this table's columns.
                Dim cln As BoAAAPHMSettleLegCalsavoDataTable = CType(MyBase.Clone,BoAAAPHMSettleLegCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning this type means base operations that create a new table, such as
                ' Clone, produce a BoAAAPHMSettleLegCalsavoDataTable and not a plain DataTable.
                Return New BoAAAPHMSettleLegCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A column missing from the table leaves its field
            ''' Nothing instead of throwing, so any column renamed in InitClass must also be renamed
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnSettleLeg = MyBase.Columns("SettleLeg")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnSettleLeg = New Global.System.Data.DataColumn("SettleLeg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleLeg)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes Constraint1 the table's primary key, which Rows.Find in
                ' FindByqCPCodeqTrnCode relies on. Only the pair of values must be unique: ("A1",
                ' "01") and ("A1", "02") can exist together.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCPCode, Me.columnqTrnCode}, true))
                ' Length limits: qCPCode allows up to 20 characters, qTrnCode up to 2 (so "01" is
                ' allowed but "012" is not), and KeyInBy up to 50. No column here accepts DBNull,
                ' so every row needs all five values before it can be added.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnSettleLeg.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. The row joins Rows only through
            ''' AddBoAAAPHMSettleLegCalsavoRow, so it can be filled one column at a time before that
            ''' call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMSettleLegCalsavoRow() As BoAAAPHMSettleLegCalsavoRow
                Return CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow obtains its rows through this override, which means
            ''' NewBoAAAPHMSettleLegCalsavoRow and both Add methods get BoAAAPHMSettleLegCalsavoRow
            ''' instances.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAPHMSettleLegCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the plain DataTable RowChanged event
                ' run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The backing field is Nothing when no handler is attached, so no event-args
                ' object is built when nobody is listening.
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanged(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanging(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleted(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting handlers run before the row's state changes, so they can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleting(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and detaches the row at once, so no row in the Deleted state is
            ''' left for a later update to send. The row must belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this method through the XmlSchemaProviderAttribute on this
            ''' class. It returns the complex type naming this table and may also add the DataSet
            ''' schema to xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MaxOccurs of Decimal.MaxValue is how the schema object model writes unbounded,
                ' so any number of XML Schema elements, including none, may come before the
                ' diffgram.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default makes the diffgram element
                ' required exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAPHMSettleLegCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' xs.Contains tests only the target namespace. Whether a stored schema is the same
                ' as the DataSet schema is decided by the byte comparison inside.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and holds the DataSet schema. s2 is emptied with
                        ' SetLength(0) and rewritten for each candidate, so one buffer serves the
                        ' whole loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different serialized lengths cannot match, so only
                            ' equal lengths reach the byte scan. For example, a 1200-byte
                            ' candidate compared with a 1180-byte DataSet schema is skipped
                            ' without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Example: two 1200-byte streams whose bytes agree at indexes 0 to
                                ' 499 and differ at index 500 stop with s1.Position at 501, short
                                ' of 1200, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A Position equal to Length means the scan read all of s1. The
                                ' type is then returned at once, and the Finally block still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed here on the early Return, on the fall-through to
                        ' xs.Add, and when a Write call throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
