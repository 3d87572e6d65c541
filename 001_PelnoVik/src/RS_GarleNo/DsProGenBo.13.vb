' Two strongly typed DataTable classes nested in DsProGenBo give typed access to their rows. The
' first table holds a unique qFundCode and a read-only LastTB date. The second table holds
' qFundCode, SettleGL and a read-only decimal TotAdjustment. InitClass declares each table's
' columns and rules, and InitVars rebinds the private column fields by name whenever the columns
' come from elsewhere, such as after cloning or deserialization. In the first table, DataTable
' routes NewRow through NewRowFromBuilder to produce the typed row class, and row change and
' delete notifications are raised again as typed events once the base handlers have run.
' GetTypedTableSchema supplies the XML schema for serialization and adds the dataset schema to the
' caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
            Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            
            ''' <summary>
            ''' Adds an already built row. Rows.Add throws if the row belongs to another table, if
            ''' qFundCode is null, if qFundCode is longer than 15 characters, or if its qFundCode
            ''' duplicates an existing row, because InitClass set a primary key on that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, then returns the attached row so the
            ''' caller can keep using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal qFundCode As String, ByVal LastTB As Date) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Dim rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                ' The array is positional, so its order must match the column order declared in
                ' InitClass: qFundCode first, then LastTB. Reordering the columns there without
                ' changing this would put the values in the wrong columns or fail the type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qFundCode, LastTB}
                rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.ItemArray = columnValuesArray
                ' Constraints are checked here rather than when ItemArray is set. Adding "A1"
                ' twice succeeds the first time and throws ConstraintException the second time.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key. This works only because the constraint on qFundCode
            ''' in InitClass was created as a primary key. It returns Nothing when no row has the
            ''' given code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance,
            ''' but the clone's typed column fields are not set by that copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
                ' Rebinds the clone's column fields to the columns it actually holds. Without
                ' this, the typed column properties on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overriding this makes base operations such as Clone and Copy produce this typed
            ''' class instead of a plain DataTable, which the casts in Clone rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name, so the names must match those used in InitClass. A
            ''' name that is absent leaves its field as Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnLastTB = MyBase.Columns("LastTB")
            End Sub
            
            ''' <summary>
            ''' Declares the columns in the order that defines ItemArray positions, and then
            ''' attaches the rules that Add and Find depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnLastTB = New DataColumn("LastTB", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTB)
                ' The final True marks this unique constraint as the table's primary key, which is
                ' what makes Rows.Find in FindByqFundCode possible.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                ' Null and over-length qFundCode values are rejected when a row is added or
                ' edited. A 16-character code, for example, fails the MaxLength of 15.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                Me.columnqFundCode.MaxLength = 15
                ' LastTB is read-only in the schema, so DataRow refuses later edits to it on a
                ' row. Any code that needs to change this value on an existing row will fail.
                Me.columnLastTB.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose values are column defaults. It belongs to no collection
            ''' until it is passed to the single-row Add, and qFundCode must be set first because
            ''' nulls are rejected there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this from NewRow and while loading rows, so every row in this table
            ''' is the typed class. The casts in NewRow and in the event overrides depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class to use when it creates typed row arrays, such as the
            ''' results of Select.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so DataTable's own RowChanged subscribers are notified
            ''' before the typed event fires. e.Action tells handlers whether the row was added,
            ''' changed, committed or rolled back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change takes effect. An exception thrown by a handler of either the
            ''' base event or the typed event propagates and stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this fires, the row is in the Deleted state. Handlers must read its
            ''' values through DataRowVersion.Original, because current values are no longer
            ''' accessible.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its current values, so handlers can read it
            ''' normally here, unlike in the Deleted event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted. A later update pass therefore sees no pending delete for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema type named by the XmlSchemaProviderAttribute. It describes the
            ''' table as any inline XML Schema content followed by diffgram content, and makes sure
            ''' the dataset schema is registered in xs exactly once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which is where an inline schema travels. Lax processing validates them only if a
                ' matching schema is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data. Its MaxOccurs is left at the default.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and this table's type
                ' name, so a reader can tie the XML back to this class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema for the same target namespace is already in the set, so each one is
                ' compared byte for byte before deciding whether to add another.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once, and each candidate is serialized
                        ' into s2 for comparison against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets the same stream be reused for each candidate
                            ' without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter. A 500-byte schema is
                            ' never byte-compared against a 498-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the end of s1 or at
                                ' the first differing byte. The loop body is empty because
                                ' ReadByte in the condition does the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding a duplicate.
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
                ' No identical schema was found, or none existed for this namespace, so the
                ' dataset schema is added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' The three column fields are set by InitClass for a new table and by InitVars after
            ''' cloning or deserialization. The typed properties simply return them.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnSettleGL As DataColumn
            
            Private columnTotAdjustment As DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its columns and rules. BeginInit and EndInit bracket
            ''' InitClass, so column and constraint setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettlementTrnSelectTotRoundingAdj"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but builds no columns. The source
            ''' table must belong to a DataSet, because table.DataSet is read unconditionally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only where the source table differs from its dataset. A
                ' table that simply inherits its dataset's values therefore leaves this table's
                ' own defaults in place.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, such as "en-US", rather than by
                ' object identity.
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
            ''' Deserialization constructor. The base constructor restores the columns from the
            ''' stream, and InitVars then binds the typed fields to them, since InitClass is not run
            ''' on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGLColumn() As DataColumn
                Get
                    Return Me.columnSettleGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotAdjustmentColumn() As DataColumn
                Get
                    Return Me.columnTotAdjustment
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers with Browsable(false). It returns the same value as
            ''' Rows.Count.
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
            ''' Casts the indexed row to the typed row class. An index outside the range from 0 to
            ''' Count - 1 throws IndexOutOfRangeException from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events carry the typed row and the action, so subscribers can avoid
            ''' casting DataRow themselves.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a prepared row. Unlike the first table, this table has no uniqueness rule,
            ''' so several rows may share one qFundCode. Nulls and over-length codes are still
            ''' rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills, attaches and returns a row in one call. The value order qFundCode,
            ''' SettleGL, TotAdjustment must match the column order declared in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal qFundCode As String, ByVal SettleGL As String, ByVal TotAdjustment As Decimal) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Dim rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, SettleGL, TotAdjustment}
                rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow.ItemArray = columnValuesArray
                ' Null or over-length qFundCode and SettleGL values are rejected here, when the
                ' row joins the table. A SettleGL of 31 characters, for example, exceeds the limit
                ' of 30.
                Me.Rows.Add(rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Return rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow
            End Function
            
            ''' <summary>
            ''' As in the first table, the clone gets its schema from the base Clone and then needs
            ''' InitVars so that its typed column properties are not Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning the typed class here keeps Clone and Copy producing this class, which the
            ''' cast in Clone relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the fields by column name. The names must match InitClass exactly, or the
            ''' affected property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnTotAdjustment = MyBase.Columns("TotAdjustment")
            End Sub
            
            ''' <summary>
            ''' Declares the three columns in ItemArray order. No primary key is set, so this table
            ''' cannot look up rows with Rows.Find.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleGL = New DataColumn("SettleGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnTotAdjustment = New DataColumn("TotAdjustment", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotAdjustment)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 30
                ' TotAdjustment is read-only in the schema, so DataRow refuses later edits to it
                ' on a row. Values are meant to arrive when rows are created or filled.
                Me.columnTotAdjustment.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with default values. qFundCode and SettleGL must both
            ''' be set before the row is added, because neither column allows nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnSelectTotRoundingAdjRow() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
