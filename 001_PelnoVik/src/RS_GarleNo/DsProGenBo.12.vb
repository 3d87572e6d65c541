' Defines two strongly typed tables nested in the DsProGenBo DataSet: one with no columns, whose
' rows are added with empty value arrays, and one exposing qFundCode and LastTB through cached
' DataColumn fields. Row changes reach the base DataTable handlers first and are then re-raised as
' typed events that carry the typed row and its DataRowAction. For XML serialization,
' GetTypedTableSchema returns a wrapper schema type for its table. It adds the DataSet's full
' schema to the caller's schema set unless a byte-identical copy is already there. Clone and the
' deserialization constructor both call InitVars after the base class has rebuilt the table.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting once the base RowDeleting handlers have run, while the row
            ''' still holds its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, when the row is already Deleted, or Detached if it had
            ''' only been added, so its current-version values can no longer be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                ' Rows.Add rejects a row that already belongs to this or another table, so a row
                ' from NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow can be added only once.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                ' The table has no columns, so a zero-length array matches the column count;
                ' ItemArray throws if given more values than there are columns.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.ItemArray = columnValuesArray
                ' Adding the row fires the Changing and Changed events with DataRowAction.Add
                ' before the row is returned to the caller.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the structure but
                ' not the rows; InitVars then runs on the clone, not on the original.
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning this class rather than a plain DataTable is what lets Clone cast the
                ' base result back to the typed table.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable()
            End Function
            
            ''' <summary>
            ''' There are no column fields to re-bind because this table declares no columns; Clone
            ''' still calls it on every copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Leaves the table with no columns, which is why the parameterless add method passes
            ''' an empty value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                ' The row is detached until passed to
                ' AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow or Rows.Add.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates is a pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow,
                ' which the casts in the event overrides and NewRow wrappers depend on.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which concrete row class it holds, for example when it
                ' allocates row arrays.
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so plain RowChanged subscribers see the change before
                ' typed ones; testing the event's backing field skips building the event-args
                ' object when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base handlers, then the typed event, whose e.Action
                ' tells an add, change, commit or rollback apart.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted or Detached state, so typed handlers
                ' should read only its original version, if it has one.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row's state changes, so typed handlers can still read every
                ' column of the row about to go.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so
                ' GetChanges afterwards shows no deletion for it; the row's Delete method records
                ' one instead.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard lets the XML Schema namespace supply the inline schema: it is
                ' optional, and Decimal.MaxValue is how XmlSchemaAny expresses an unbounded count.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one diffgram element, with MaxOccurs left at its
                ' default of 1, and Lax processing validates it only where a matching schema is
                ' known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the DataSet namespace and this table's type name so a
                ' reader can map the wrapper type back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the schema of the whole DsProGenBo DataSet, not
                ' just this table, so every table of the DataSet shares one schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when the set already holds schemas for this
                ' target namespace; otherwise the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is written once to s1; each existing schema is rewritten
                        ' into s2, which SetLength(0) empties first so bytes from a longer earlier
                        ' schema cannot linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Outputs of unequal length cannot match, so the byte walk runs only
                            ' on same-size pairs. Example: both are 2,000 bytes and differ at the
                            ' 1,200th byte; the walk stops with s1.Position at 1,200, short of
                            ' 2,000, so the next schema is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty; each test of the condition reads one
                                ' byte from each stream and advances both.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding it again; the Finally block still closes both streams.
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
                ' Reached when no schema exists for the namespace or none matched byte for byte,
                ' so the DataSet schema is added to the caller's set.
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
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            
            ''' <summary>
            ''' Cached column references returned by qFundCodeColumn and LastTBColumn; they are
            ''' useful only while they point at this instance's own columns.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnLastTB As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' BeginInit and EndInit bracket InitClass so the table's setup is treated as one
                ' initialization rather than as separate schema edits.
                Me.TableName = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Properties are copied only where the source table differs from its DataSet, so
                ' values it merely inherits stay inherited here; the source must belong to a
                ' DataSet, since table.DataSet is read without a check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and Locale is left unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Rows are not copied: the new table receives only the name, the inherited-setting
                ' overrides, Prefix and MinimumCapacity.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialization stream; InitVars
                ' follows so this instance's cached column state is set up for the restored
                ' columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastTB
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps it out of designer property grids; it counts every entry in
            ''' Rows, including rows marked Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count - 1, and the cast assumes
                    ' every stored row is a pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events give handlers the row as a
            ''' pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow together with its DataRowAction, so
            ''' they need not cast a plain DataRow.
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
