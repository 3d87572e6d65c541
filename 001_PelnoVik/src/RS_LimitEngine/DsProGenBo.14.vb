' Part of a strongly typed DataSet: two nested table classes, each bound to its own row type, so
' callers get typed rows instead of plain DataRow objects. Each table overrides the DataTable
' factory hooks so that NewRow, Clone and deserialization produce its typed rows and tables. The
' base row-change notifications are re-raised as typed events, and only when a handler is
' attached. The first table defines no columns and its setup methods are empty, while the second
' keeps two column fields behind read-only properties. A shared schema provider describes a table
' for XML serialization and adds the DataSet's schema to the caller's set unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Security
Imports System.ServiceModel.Description


Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting below, before the base collection removes the row, so handlers
        ''' still see the row's current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion has gone through, with the same typed row
        ''' and action as the base notification.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table, so pass a fresh row from
        ''' NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow rather than one taken from another
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call; with no parameters it suits this table,
        ''' which defines no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            ' The cast holds because NewRowFromBuilder makes NewRow return the typed row class.
            Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            ' The value array is empty because InitClass adds no columns, so there are no values
            ' to supply.
            Dim columnValuesArray() As Object = New Object() {}
            rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.ItemArray = columnValuesArray
            ' Adding fires OnRowChanging and OnRowChanged, so typed Changing and Changed handlers
            ' run before the row is returned.
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure through CreateInstance, which is why the result
            ' can be cast to this typed table.
            Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
            ' InitVars rebinds any column fields to the clone's own columns; here it has none to
            ' bind.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this factory when it copies the table, so clones keep the typed
            ' class instead of a plain DataTable.
            Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable()
        End Function
        
        ''' <summary>
        ''' Called after cloning to refresh per-instance column references; empty because this table
        ''' keeps no column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Builds the table's column set; empty here, so the table has no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            ' Creates a detached row with this table's schema; it joins the table only when passed
            ' to AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow routes through this hook, so every row this table creates is the
            ' typed row class and the casts elsewhere succeed.
            Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base so its row handling matches what
            ' NewRowFromBuilder produces.
            Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers hear of the change
            ' before typed ones.
            MyBase.OnRowChanged(e)
            ' The check on the event's backing field skips building the typed event arguments when
            ' nobody listens.
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so a handler that throws here stops
            ' the add or edit.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers should not read its
            ' current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' A handler that throws during Deleting stops the deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no Deleted row is
            ' left behind for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies the namespace and full schema, because this
            ' method is Shared and has no instance to read them from.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema part optional
            ' and unbounded; the diffgram part below is required at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema has to end up in the caller's set exactly once; adding a
            ' duplicate for the same target namespace could cause conflicts when the set is
            ' compiled.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Skipping the comparison when no schema uses that target namespace leads straight to
            ' the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate is
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes so lengths and
                        ' contents are compared only against the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out at once; for example, a 480-byte
                        ' candidate against a 500-byte s1 is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1; the lengths are already equal, so s2 cannot run
                            ' out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so an identical schema is
                            ' already registered and the type is returned without adding another
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early Return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, either because the namespace was absent
            ' or because every candidate differed.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
        
        ''' <summary>
        ''' Holds the table's own qFundCode column, read through qFundCodeColumn; it must point at
        ''' this instance's column or the typed accessors would read another table.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnLastTB As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless constructor names the table, then builds its columns between
            ' BeginInit and EndInit so the whole column set is committed together.
            MyBase.New
            Me.TableName = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies the source table's settings into a fresh typed table without copying any
            ' columns or rows.
            Me.TableName = table.TableName
            ' Locale, case sensitivity and namespace are copied only where the source overrides
            ' its DataSet, so inherited defaults stay inherited; table must belong to a DataSet,
            ' since table.DataSet is read here.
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
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' only has to bind the column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastTBColumn() As DataColumn
            Get
                Return Me.columnLastTB
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Get
                ' Index runs from 0 to Count - 1; anything outside that range throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, carrying this table's row class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanging As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChanged As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleting As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowDeleted As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
