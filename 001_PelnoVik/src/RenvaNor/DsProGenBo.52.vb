' Holds part of the typed DataSet DsProGenBo: one typed table whose add, remove, clone and
' row-event members wrap the base DataTable, and the start of a second typed table,
' sp_EodCurveCheckDCFDataTable, with its constructors, column accessors, row indexer and events.
' Each row event is handled by DataTable first and then raised again as a typed event carrying the
' typed row, but only when a handler is attached. The shared schema method describes the table for
' XML serialization. It also adds the DataSet schema to the caller's schema set only when no
' byte-identical schema with the same target namespace is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
            Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has applied the change, so handlers
            ''' see the row's new values together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanged As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; reading the row's current
            ''' version at that point throws DeletedRowInaccessibleException, so handlers must ask
            ''' for the original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and not already be attached; Rows.Add
            ''' throws otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
                ' NewRow goes through NewRowFromBuilder below, which is why the cast to the typed
                ' row succeeds.
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                ' A zero-length ItemArray overwrites no column, so each column keeps its default
                ' value before the row is added.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without the data and creates the copy through
                ' CreateInstance, so the result is already this typed table.
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
                ' Rebinds any column fields to the clone's own columns, so the copy does not keep
                ' pointing at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls this when it needs a fresh instance of the same type, for
                ' example during Clone and Copy.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable()
            End Function
            
            ''' <summary>
            ''' Holds no column fields to rebind in this table, so calls from Clone have no further
            ''' effect here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
                ' The new row is detached: it has no effect on Rows or Count until
                ' AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow is called with it.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this from NewRow, which is what makes every row of this table
                ' the typed row class.
                Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to expect when it builds arrays of rows.
                Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The backing field of the event is Nothing when no handler is attached; checking
                ' it first avoids building the typed event arguments for nobody.
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangedEvent) Is Nothing) Then
                    ' Casts the untyped row to the typed row; this cannot fail because
                    ' NewRowFromBuilder is the only way this table creates rows.
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base handling runs first, and an exception thrown by a typed handler still
                ' cancels the change, just as it would from a plain RowChanging handler.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: the base event fires first, then the typed one
                ' only when a handler is attached.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handlers see the deletion before typed handlers; both run while the row's
                ' values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no deleted row is
                ' left for a data adapter to send; use the row's Delete method when the deletion
                ' must be saved.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type returned for this table: a sequence of two wildcards
                ' plus two fixed attributes naming the DataSet namespace and the table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies both its Namespace and its serializable
                ' schema below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' including none; MaxOccurs of Decimal.MaxValue is the way XmlSchemaAny expresses
                ' unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format DataSet uses to carry row data and change state.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the type to the DataSet namespace, so a reader can match
                ' the XML back to this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Names the typed table class, so a reader can tell which table this XML holds.
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only when no identical one is present, so
                ' calling this for several tables does not register the same schema twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema with this target namespace exists yet, the comparison is skipped
                ' and the schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once; each candidate schema already in the
                        ' set is then written to s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so bytes from the previous schema do
                            ' not remain after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot match, so only equal-length
                            ' candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 is used
                                ' up; for two 10-byte schemas differing at the fourth byte, the
                                ' loop stops with Position 4, which is not 10, so the candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered and the type is returned
                                ' without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in Finally, so they are released whether the
                        ' method returns early from the match or leaves through an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace had
                ' candidates that all differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodCurveCheckDCFDataTable
            Inherits TypedTableBase(Of sp_EodCurveCheckDCFRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must be set before InitClass so the columns it adds belong to the
                ' named table.
                Me.TableName = "sp_EodCurveCheckDCF"
                ' BeginInit and EndInit bracket column setup so the table finishes its
                ' initialization only after all columns are added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copies case sensitivity only when it differs from the owning DataSet's, so a
                ' value inherited from the DataSet stays inherited; table.DataSet must not be
                ' Nothing or these reads throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names; for example, a table and DataSet both on
                ' en-US leave Locale untouched, while a table on de-DE gets its own Locale set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when the table overrides
                ' the DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' Returns the column object kept in the table's field, for use in column
                    ' lookups and expressions rather than for reading row values.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQTSourceColumn() As DataColumn
                Get
                    Return Me.columnEQTSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; it simply reports the number of rows in Rows,
            ''' including rows marked deleted but not yet accepted.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodCurveCheckDCFRow
                Get
                    ' The index goes straight to Rows, so an index below zero or at Count or above
                    ' throws instead of returning Nothing.
                    Return CType(Me.Rows(index),sp_EodCurveCheckDCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row of this table changes, carrying the typed row and its
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowChanging As sp_EodCurveCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row of this table has changed, carrying the typed row and its
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowChanged As sp_EodCurveCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row of this table is marked deleted, while its values can still be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodCurveCheckDCFRowDeleting As sp_EodCurveCheckDCFRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
