' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet. The first holds a
' fund code and a date per row, keyed uniquely by fund code; the second holds a fund code, a
' settlement GL string and a decimal adjustment. A fresh table builds its columns in InitClass,
' while a cloned or deserialized table re-binds its column fields by name in InitVars, so the
' typed accessors point at the columns the base DataTable actually holds. Rows enter through Add
' overloads that take either a prebuilt typed row or positional column values, and the base
' table's row events are re-raised as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema type for serialization and registers the DataSet's
' schema in the caller's schema set unless a byte-identical schema is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
            Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            
            
            
            
            
            ''' <summary>
            ''' Adds a row the caller obtained from this table's NewRow method; the base collection
            ''' enforces the non-null and unique fund code rules here, so a missing or repeated code
            ''' makes this call throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from plain values; the values are matched to columns by
            ''' position, so their order must follow the order in which InitClass adds the columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal qFundCode As String, ByVal LastTB As Date) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' always succeeds.
                Dim rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, LastTB}
                ' Filling ItemArray sets every column in ordinal order on the still detached row,
                ' so the constraints are checked once, when Rows.Add attaches it.
                rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the table's primary key, which exists only because InitClass
            ''' passes True when it creates Constraint1 on qFundCode; it returns Nothing when no row
            ''' has that code, e.g. FindByqFundCode("X") with no matching row gives Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies only the schema and obtains the new object through
            ''' CreateInstance, so the copy is this typed class, but its column fields are still
            ''' unset until InitVars runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base clone and copy routines call this to get an empty instance of the typed
            ''' class instead of a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name in the existing collection and does not create them, so
            ''' the names must match those used in InitClass exactly; a name that doesn't match
            ''' leaves its field Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnLastTB = MyBase.Columns("LastTB")
            End Sub
            
            ''' <summary>
            ''' Runs only for a newly built table; the order of the Columns.Add calls sets each
            ''' column's ordinal, which the positional Add overload depends on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnLastTB = New DataColumn("LastTB", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTB)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqFundCode needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' Assigning a string longer than 15 characters to this column throws instead of
                ' truncating.
                Me.columnqFundCode.MaxLength = 15
                ' Once a row belongs to the table, code that edits it can't assign a new LastTB
                ' value; the date is fixed as loaded or added.
                Me.columnLastTB.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it becomes part of the table only
            ''' when passed to the Add overload that takes a row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this hook whenever it creates a row, through NewRow or while
            ''' loading data, so every row in the table is of the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds typed row arrays.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Function
            
            ''' <summary>
            ''' Calls the base method first so the plain RowChanged handlers run, then wraps the row
            ''' and action in the typed event arguments; checking the event's delegate field skips
            ''' creating those arguments when no handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same order as OnRowChanged for the change that is about to happen; a
            ''' typed handler that throws here stops the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been deleted; the row is passed in its deleted state, so
            ''' reading its current values from a handler throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, so handlers can still read the row's
            ''' values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table completely instead of marking it Deleted,
            ''' so no deletion remains recorded in the table for a later update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returned through the XmlSchemaProvider mechanism: it describes this table as a
            ''' complex type and makes sure the full DataSet schema is present in xs, adding it at
            ''' most once.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of schema elements, optional because
                ' MinOccurs is 0 and unbounded through Decimal.MaxValue.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, which is where the
                ' DataSet places the row data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes tie the XML to the DataSet's namespace and to this table's
                ' type name.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for the same target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Both schemas are serialized to memory so they can be compared byte by
                        ' byte; s1 is written once and reused for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 before each candidate so a longer previous schema leaves
                            ' no trailing bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths can't be identical, so the byte loop
                            ' runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first byte that differs; ReadByte moves the position before
                                ' the comparison.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full match leaves s1 at its end, e.g. two 500-byte
                                ' schemas that agree in every byte stop at position 500 and the
                                ' existing schema is reused; a mismatch at the 40th byte stops at
                                ' 40.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found in xs, so the DataSet schema is added; returning
                ' earlier avoids adding the same schema twice.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            
            ''' <summary>
            ''' Holds the fund code column; set by InitClass or InitVars, and read through
            ''' qFundCodeColumn.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Holds the settlement GL column, limited to 30 characters in InitClass.
            ''' </summary>
            Private columnSettleGL As DataColumn
            
            ''' <summary>
            ''' Holds the decimal adjustment column, which InitClass marks read-only.
            ''' </summary>
            Private columnTotAdjustment As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the columns and settings are applied as
            ''' a single initialization step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettlementTrnSelectTotRoundingAdj"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings and no columns or rows; the caller must pass a
            ''' table that belongs to a DataSet, because its DataSet's properties are read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning DataSet's value, so
                ' values the source table inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their culture names, not by object identity.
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
            ''' The base constructor restores the columns and rows from the serialized data, and
            ''' InitVars then binds the column fields to them by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGLColumn() As DataColumn
                Get
                    Return Me.columnSettleGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotAdjustmentColumn() As DataColumn
                Get
                    Return Me.columnTotAdjustment
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, which includes rows still marked Deleted until their
            ''' changes are accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given position in Rows; an index outside 0 to Count minus 1
            ''' throws from the underlying collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row events below are raised by the same OnRow overrides that the other
            ''' table uses.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanging As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowChanged As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleting As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectTotRoundingAdjRowDeleted As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in the order qFundCode, SettleGL, TotAdjustment, which
            ''' matches the order in which InitClass adds the columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnSelectTotRoundingAdjRow(ByVal qFundCode As String, ByVal SettleGL As String, ByVal TotAdjustment As Decimal) As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Dim rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, SettleGL, TotAdjustment}
                rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow)
                Return rowpLorvoVexSettlementTrnSelectTotRoundingAdjRow
            End Function
            
            ''' <summary>
            ''' As in the other table, the base clone creates the instance through CreateInstance,
            ''' and InitVars then rebinds the three column fields.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the three columns up by name, so these names must stay in step with those used
            ''' in InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnTotAdjustment = MyBase.Columns("TotAdjustment")
            End Sub
            
            ''' <summary>
            ''' Unlike the other table, no unique constraint or primary key is created, so several
            ''' rows may share a fund code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleGL = New DataColumn("SettleGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnTotAdjustment = New DataColumn("TotAdjustment", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotAdjustment)
                ' Both text columns reject null and reject strings longer than their limits, 15
                ' and 30 characters.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 30
                ' Rows already in the table can't have their adjustment changed through this
                ' column.
                Me.columnTotAdjustment.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; it joins the table only when passed to the Add
            ''' overload that takes a row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnSelectTotRoundingAdjRow() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectTotRoundingAdjRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
