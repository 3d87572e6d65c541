' Holds two strongly typed DataTables nested in the DsProGenBo DataSet:
' pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll (qFundCode, LastTB) and
' pLorvoVexSettlementTrnSelectTotRoundingAdj (qFundCode, SettleGL, TotAdjustment). Each table
' builds its columns and constraints in InitClass, and keeps the column fields bound through
' InitVars after cloning or deserialization. Typed row-event wrappers fire after the base
' DataTable handling. Rows come in through the typed Add overloads or NewRow, and leave through
' Remove. GetTypedTableSchema describes a table to XML serialization and registers the DataSet's
' schema in the caller's schema set only when an identical copy is not already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            
            ''' <summary>
            ''' Adds a row that the caller built, normally one obtained from
            ''' NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow, so the qFundCode null, length
            ''' and uniqueness checks run at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                ' Rows.Add raises the RowChanging and RowChanged overrides below, and throws if
                ' the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, for example ("F1", someDate) gives
            ''' qFundCode = "F1" and LastTB = someDate, and returns the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal qFundCode As String, ByVal LastTB As Date) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Dim rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                ' The array order must match the column order that InitClass creates, qFundCode
                ' first and LastTB second, because ItemArray assigns values by position.
                Dim columnValuesArray() As Object = New Object() {qFundCode, LastTB}
                ' The values are written while the row is still detached, and this is what lets
                ' the read-only LastTB column receive its value.
                rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.ItemArray = columnValuesArray
                ' A duplicate or null qFundCode is rejected here by the primary key, with a
                ' ConstraintException or a NoNullAllowedException, and the row is then not added.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by qFundCode through the primary key that InitClass sets up, and
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                ' Find takes one value per key column, so the single-element array matches the
                ' one-column key.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' Returns a schema-only copy that has the same columns and constraints but no rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
                ' Rebinds the column fields by name to the clone's own Columns, so that typed
                ' accessors on the clone never use this table's DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this method when it needs a fresh table of the same type,
            ''' for example during Clone, so the copy stays typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up existing columns by name, with no new columns created, so it needs a table
            ''' whose columns were already built by InitClass, copied by Clone or restored by
            ''' deserialization. A renamed column would leave its field set to Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnLastTB = MyBase.Columns("LastTB")
            End Sub
            
            ''' <summary>
            ''' Builds the schema once for a new table: two element-mapped columns and a key on
            ''' qFundCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnLastTB = New System.Data.DataColumn("LastTB", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTB)
                ' The final True makes Constraint1 the table's primary key, and FindByqFundCode
                ' depends on that key.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode}, true))
                ' The key column can't hold DBNull, so every row needs a qFundCode before it is
                ' added.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' Strings longer than 15 characters are rejected with an ArgumentException when
                ' assigned, so a 16-character code never reaches the table.
                Me.columnqFundCode.MaxLength = 15
                ' LastTB can be set only while a row is detached, as in the Add overload above,
                ' and a direct write to an attached row raises ReadOnlyException.
                Me.columnLastTB.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                ' The returned row stays detached until it is passed to
                ' AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, including inside NewRow, so
            ''' every row in this table is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the typed row class to the base table, which uses it to type row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first, and the typed event is then raised with the row cast
            ''' to the typed class and with the original action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, so no event-args
                ' object is built otherwise.
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so a handler of the typed Changing event can
            ''' still cancel the change by throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted, and the row's current values are no longer
            ''' readable at that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, so it does not stay as a Deleted row
            ''' for a later update. This differs from calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table to XmlSerializer as a complex type, and also makes sure the
            ''' whole DsProGenBo schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' A new DsProGenBo instance is made only to read its Namespace and its
                ' serializable schema.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' processed leniently, to hold an inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and this table's type name, so a
                ' reader can tie the data back to this table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serializable schema is compared against any schema that xs already holds for
                ' the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing for that namespace, the comparison is skipped and the
                ' schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this DataSet's schema bytes and s2 is reused for each candidate,
                    ' and the Finally block closes both streams on every exit.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is written to s1 only once, and each candidate is
                        ' then compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a candidate out at once, and only
                            ' equal-length candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition does the comparing.
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the end of s1 or at the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' with two 1200-byte streams that differ at byte index 499, the
                                ' loop stops with Position 500, so that candidate is not treated
                                ' as a match.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are always assigned by this point, and closing them here
                        ' also covers the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no identical schema was found, so an equal copy is not added twice,
                ' while a schema with the same namespace but different content still gets added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' The three column fields are set by InitClass or InitVars, and the typed column
            ''' properties return them.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            ''' <summary>
            ''' Bound to the SettleGL column, which must be non-null and at most 30 characters.
            ''' </summary>
            Private columnSettleGL As System.Data.DataColumn
            
            ''' <summary>
            ''' Bound to the TotAdjustment column, a read-only Decimal.
            ''' </summary>
            Private columnTotAdjustment As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its fixed name and full schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettlementTrnSelectTotRoundingAdj"
                ' BeginInit and EndInit bracket InitClass, so the schema is applied as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the naming and locale settings of an existing table that belongs to a
            ''' DataSet, because every check reads table.DataSet. No columns are copied here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when the source table overrides its DataSet's value, so
                ' settings that merely follow the DataSet stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            
            ''' <summary>
            ''' Used when a serialized table is read back. The base constructor restores the
            ''' columns, and InitVars then binds the fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotAdjustmentColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotAdjustment
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the number of rows in the table, and Browsable(False) keeps it out of
            ''' property-grid display.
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
            ''' Indexes rows by zero-based position and returns the typed row. An index outside 0 to
            ''' Count - 1 throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are declared here, and they are raised only after the matching
            ''' base row event has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built, so the null and length checks on qFundCode and
            ''' SettleGL run when it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' For example, ("F1", "GL1", 12.50D) creates a row with those three values, in column
            ''' order, before attaching it. The read-only TotAdjustment column is filled while the
            ''' row is still detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal qFundCode As String, ByVal SettleGL As String, ByVal TotAdjustment As Decimal) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Dim rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, SettleGL, TotAdjustment}
                rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Return rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow
            End Function
            
            ''' <summary>
            ''' Returns a schema-only copy with its column fields rebound through InitVars to the
            ''' copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the three fields by column name. A name missing from Columns leaves its field
            ''' set to Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnTotAdjustment = MyBase.Columns("TotAdjustment")
            End Sub
            
            ''' <summary>
            ''' Builds the three columns in the order that the Add overload's value array assumes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleGL = New System.Data.DataColumn("SettleGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnTotAdjustment = New System.Data.DataColumn("TotAdjustment", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotAdjustment)
                ' No unique constraint or primary key is added to this table, so several rows may
                ' share a qFundCode, and rows can be looked up only by position.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 30
                ' TotAdjustment can't be changed once a row is attached, and it may hold DBNull
                ' because AllowDBNull is left at its default.
                Me.columnTotAdjustment.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The returned row is detached and must be passed to
            ''' AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow to become part of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnSelectTotRoundingAdjRow() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
