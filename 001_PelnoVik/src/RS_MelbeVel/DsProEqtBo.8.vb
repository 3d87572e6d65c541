' Defines part of the DsProEqtBo typed DataSet: a table of manually declared equity event rows
' keyed by qEvtID, and a second table, pBoEqtEvtDeclareTrnSelectStatus, whose columns are exposed
' through typed properties. Rows enter the first table through the Add overloads, are looked up by
' key through Rows.Find on the qEvtID primary key, and the base DataTable change and delete
' notifications are re-raised as typed events. InitClass creates the columns and constraints,
' while InitVars only rebinds the column fields by name after Clone or deserialization, so the
' column names in both must stay identical. GetTypedTableSchema supplies the XML schema used for
' serialization and adds the DataSet schema to the caller's set only when no byte-identical copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class BoEqtEvtDeclareManualTrnDataTable
            Inherits TypedTableBase(Of BoEqtEvtDeclareManualTrnRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the base handling, and only when at least one handler
            ''' is attached; the event args carry the typed row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareManualTrnRowDeleted As BoEqtEvtDeclareManualTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtEvtDeclareManualTrnRow(ByVal row As BoEqtEvtDeclareManualTrnRow)
                ' The row must come from this table's NewRow; Rows.Add then checks the non-null
                ' columns and the qEvtID unique constraint, so a missing required value or a
                ' duplicate key throws and the row stays detached.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtEvtDeclareManualTrnRow(ByVal qEvtID As String, ByVal qStockCode As String, ByVal ExDate As Date, ByVal PayDate As Date, ByVal Description As String, ByVal ManualFlag As Integer, ByVal UploadDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtEvtDeclareManualTrnRow
                ' Going through NewRow makes NewRowFromBuilder produce the typed row, and applies
                ' column defaults such as the PayDate default before any values are assigned.
                Dim rowBoEqtEvtDeclareManualTrnRow As BoEqtEvtDeclareManualTrnRow = CType(Me.NewRow,BoEqtEvtDeclareManualTrnRow)
                ' The array order must match the column order created in InitClass: index 0 is
                ' qEvtID, 1 qStockCode, 2 ExDate, 3 PayDate, 4 Description, 5 ManualFlag and so on
                ' to KeyInBy at 8; reordering the columns without changing this array would put
                ' values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qEvtID, qStockCode, ExDate, PayDate, Description, ManualFlag, UploadDate, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each value to its column type and enforces MaxLength,
                ' so a string longer than 20 characters for qEvtID or a value that cannot convert
                ' throws here before the row is added; PayDate is always supplied, so its default
                ' is overwritten.
                rowBoEqtEvtDeclareManualTrnRow.ItemArray = columnValuesArray
                ' A duplicate qEvtID makes Add throw a ConstraintException, in which case nothing
                ' is returned and the table is unchanged.
                Me.Rows.Add(rowBoEqtEvtDeclareManualTrnRow)
                Return rowBoEqtEvtDeclareManualTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEvtID(ByVal qEvtID As String) As BoEqtEvtDeclareManualTrnRow
                ' Find searches the primary key, which is the single qEvtID column set up by
                ' Constraint1 in InitClass, so the key array holds exactly one value; when no row
                ' has that key the result is Nothing rather than an exception.
                Return CType(Me.Rows.Find(New Object() {qEvtID}),BoEqtEvtDeclareManualTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema without the data and creates the new table
                ' through CreateInstance, which is why the cast to this type succeeds.
                Dim cln As BoEqtEvtDeclareManualTrnDataTable = CType(MyBase.Clone,BoEqtEvtDeclareManualTrnDataTable)
                ' The clone's column fields start out empty; without InitVars every typed column
                ' property on the clone would return Nothing even though the columns exist.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls this when it needs a new empty instance, for example during
                ' Clone, so returning this type keeps clones and copies strongly typed.
                Return New BoEqtEvtDeclareManualTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is fetched by name from the existing collection; a name that does
                ' not exist yields Nothing for that field, so these names must match those given
                ' to the DataColumn constructors in InitClass.
                Me.columnqEvtID = MyBase.Columns("qEvtID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnManualFlag = MyBase.Columns("ManualFlag")
                Me.columnUploadDate = MyBase.Columns("UploadDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column value appear as a child element when the
                ' table is written as XML.
                Me.columnqEvtID = New DataColumn("qEvtID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnManualFlag = New DataColumn("ManualFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManualFlag)
                Me.columnUploadDate = New DataColumn("UploadDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadDate)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final true makes this unique constraint the table's primary key, which
                ' FindByqEvtID depends on; rows with equal qEvtID values cannot coexist while
                ' constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEvtID}, true))
                Me.columnqEvtID.AllowDBNull = false
                Me.columnqEvtID.Unique = true
                ' MaxLength limits are checked when a value is assigned, so oversized qEvtID,
                ' qStockCode, Description or KeyInBy strings are rejected at assignment time, not
                ' at Add.
                Me.columnqEvtID.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnExDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' Only PayDate carries a default, so it is the one non-null column a caller may
                ' leave unset on a row from NewBoEqtEvtDeclareManualTrnRow.
                Me.columnPayDate.DefaultValue = CType(BoEqtEvtDeclareManualTrnDataTable.columnPayDate_defaultValue,Object)
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnManualFlag.AllowDBNull = false
                Me.columnUploadDate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                ' Every column in this table refuses DBNull, so a row must have each column except
                ' PayDate assigned before it can be added.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtEvtDeclareManualTrnRow() As BoEqtEvtDeclareManualTrnRow
                ' The returned row is detached: it has this table's schema and defaults but is not
                ' in Rows until AddBoEqtEvtDeclareManualTrnRow is called with it.
                Return CType(Me.NewRow,BoEqtEvtDeclareManualTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow routes through this override, and every cast to
                ' BoEqtEvtDeclareManualTrnRow in this class relies on it returning the typed row.
                Return New BoEqtEvtDeclareManualTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' DataTable uses this type when it must create arrays of rows, so it has to match
                ' the row class built in NewRowFromBuilder.
                Return GetType(BoEqtEvtDeclareManualTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first so the untyped RowChanged event fires before the typed
                ' one; the null check on the event's backing field skips building event args when
                ' nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoEqtEvtDeclareManualTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDeclareManualTrnRowChanged(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This fires before the change is committed, so a handler that throws stops the
                ' change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoEqtEvtDeclareManualTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDeclareManualTrnRowChanging(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers reading its values
                ' must ask for the Original version or DataRow throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtEvtDeclareManualTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDeclareManualTrnRowDeleted(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtEvtDeclareManualTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDeclareManualTrnRowDeleting(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtEvtDeclareManualTrnRow(ByVal row As BoEqtEvtDeclareManualTrnRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' pending deletion remains for a later update; calling Delete on the row is the
                ' way to keep that change tracked.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type describes the table's XML as a sequence of any XML Schema
                ' content followed by a diffgram element, plus two fixed attributes naming the
                ' DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProEqtBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema content appear any
                ' number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once; MaxOccurs is left at its default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtEvtDeclareManualTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the caller's set already holds a schema for this target namespace, each one
                ' is compared with the DataSet schema byte for byte so an identical copy is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier candidate cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the loop ends either at
                                ' the end of s1 or just past the first differing byte. For
                                ' example, with two 100-byte streams that differ at byte 40,
                                ' Position stops at 41, which is not 100, so that candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a candidate that matched every byte counts as the same
                                ' schema, and then the type is returned without touching the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return on a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched exactly, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
            Inherits TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
            
            ''' <summary>
            ''' These column fields are set by InitClass in the public constructor or by InitVars
            ''' after deserialization, and the column properties below simply return them.
            ''' </summary>
            Private columnDECLAREID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnTrnDesc As DataColumn
            
            Private columnDeclareDate As DataColumn
            
            Private columnExecuteDate As DataColumn
            
            Private columnTBasis As DataColumn
            
            Private columnRIGHTSCODE As DataColumn
            
            Private columnRIGHTSNAME As DataColumn
            
            Private columnRIGHTSDESC As DataColumn
            
            Private columnExercisePrice As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnDivRate As DataColumn
            
            Private columnTEDivRate As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnMSTCOUNT As DataColumn
            
            Private columnTRNCOUNT As DataColumn
            
            Private columnDECSTATUS As DataColumn
            
            Private columnSELECTDATE As DataColumn
            
            Private columnRoundOption As DataColumn
            
            Private columnRoundDecPoint As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnOthDivFeeRate As DataColumn
            
            Private columnReinvestmentPrice As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnSettleCurr As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built so it is in place for XML
                ' serialization and for lookup in the DataSet's Tables collection.
                Me.TableName = "pBoEqtEvtDeclareTrnSelectStatus"
                ' BeginInit and EndInit bracket InitClass so the columns and constraints it adds
                ' are finalized together at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies settings from an existing table; table.DataSet must not be Nothing,
                ' because the comparisons below read its properties.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its DataSet, so otherwise this table keeps inheriting those
                ' settings from whichever DataSet contains it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two CultureInfo objects for
                ' the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, so only
                ' InitVars is needed to reconnect the column fields; InitClass would try to add
                ' the same columns a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECLAREIDColumn() As DataColumn
                Get
                    ' Like every column property below, this returns Nothing until InitClass or
                    ' InitVars has bound the field.
                    Return Me.columnDECLAREID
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
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExecuteDateColumn() As DataColumn
                Get
                    Return Me.columnExecuteDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBasisColumn() As DataColumn
                Get
                    Return Me.columnTBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSCODEColumn() As DataColumn
                Get
                    Return Me.columnRIGHTSCODE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSNAMEColumn() As DataColumn
                Get
                    Return Me.columnRIGHTSNAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSDESCColumn() As DataColumn
                Get
                    Return Me.columnRIGHTSDESC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivRateColumn() As DataColumn
                Get
                    Return Me.columnDivRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TEDivRateColumn() As DataColumn
                Get
                    Return Me.columnTEDivRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MSTCOUNTColumn() As DataColumn
                Get
                    Return Me.columnMSTCOUNT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRNCOUNTColumn() As DataColumn
                Get
                    Return Me.columnTRNCOUNT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECSTATUSColumn() As DataColumn
                Get
                    Return Me.columnDECSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SELECTDATEColumn() As DataColumn
                Get
                    Return Me.columnSELECTDATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundOptionColumn() As DataColumn
                Get
                    Return Me.columnRoundOption
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundDecPointColumn() As DataColumn
                Get
                    Return Me.columnRoundDecPoint
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDivFeeRateColumn() As DataColumn
                Get
                    Return Me.columnOthDivFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestmentPriceColumn() As DataColumn
                Get
                    Return Me.columnReinvestmentPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrColumn() As DataColumn
                Get
                    Return Me.columnSettleCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) hides this from designer property grids; the value is
                    ' Rows.Count, which still includes rows marked Deleted until their changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoEqtEvtDeclareTrnSelectStatusRow
                Get
                    ' The index is zero-based and an index outside 0 to Count minus 1 throws
                    ' IndexOutOfRangeException; the cast succeeds because every row in this table
                    ' is of the typed row class.
                    Return CType(Me.Rows(index),pBoEqtEvtDeclareTrnSelectStatusRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
