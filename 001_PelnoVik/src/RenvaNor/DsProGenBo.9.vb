' Defines two typed tables nested in the DsProGenBo dataset. The first table provides typed
' members to add, create and remove rows, plus typed change events. The second table adds
' constructors and typed access to its qFundCode and LastTB columns and its rows. In the first
' table, NewRowFromBuilder makes NewRow return the typed row class, so the CType casts in its add,
' create and event-forwarding members succeed. Each of its row-change overrides calls the base
' handler first and raises the typed event only when a handler is attached. GetTypedTableSchema
' describes the table to XML serialization and adds the dataset schema to the caller's schema set
' only if no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted, so handlers still see its
        ''' current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row has been marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            ' The row must come from this table's NewRow; a row created by another table, or
            ' already added, is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Dim rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            ' A zero-length array assigns no column values, so the row keeps its column defaults
            ' before it is appended and returned.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            Return rowpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The cast holds because the base Clone builds the copy through CreateInstance, which
            ' returns this typed class. InitVars is then run so that any column references belong
            ' to the copy and not to the original table.
            Dim cln As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base Clone and Copy call this to get a blank table of the typed class rather than a
            ' plain DataTable.
            Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable()
        End Function
        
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
        Public Function NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow hand out typed rows, which the CType casts in
            ' AddpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow and
            ' NewpLorvoVexDailyTrialBalanceMstSelectByCashFlagRow depend on.
            Return New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table holds, matching the instances that
            ' NewRowFromBuilder returns.
            Return GetType(pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so RowChanged subscribers on the plain DataTable are
            ' notified before the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached. The cast of e.Row relies
            ' on every row in this table being the typed class.
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanged(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a handler cancels
            ' that change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChanging(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstSelectByCashFlagRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow)
            ' Rows.Remove takes the row out of the collection outright, instead of marking it
            ' deleted for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The type is built from wildcards, not from per-column elements, so consumers receive
            ' the table as a dataset schema plus a diffgram body.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which is where the inline schema is written. Lax processing validates them only when
            ' a matching declaration is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' carries the row data. MaxOccurs is not set, so it defaults to one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a reader match the payload to
            ' this dataset and this table class.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set already holds schemas for the dataset's target namespace, each one is
            ' compared byte for byte with this dataset's schema. A match means the schema is
            ' already registered, so nothing is added.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The stream is cleared for each candidate so bytes left from a longer
                        ' earlier schema do not skew the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test rejects most candidates cheaply. For example, a 900-byte
                        ' candidate against an 800-byte dataset schema is skipped without reading
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both positions advance by one on each ReadByte. If the bytes differ
                            ' at index 40, the loop stops with Position at 41, which is less than
                            ' Length, so that candidate is not a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position only reaches Length when every byte matched. Returning here
                            ' leaves xs unchanged and skips the Add below.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the early Return above
                    ' leaves the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema for the target namespace exists or no candidate
            ' matched exactly. The dataset schema is then added alongside any other schemas for
            ' that namespace.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the column setup is applied as one
            ' initialization once EndInit runs.
            MyBase.New
            Me.TableName = "pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' The source table must belong to a DataSet, because its DataSet is read below without
            ' a null check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet. Otherwise they are left unset here, so they follow whichever
            ' dataset later holds this table.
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
            ' The base constructor restores the schema and rows from info. InitVars then refreshes
            ' the column references, because InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Returns the column reference held by this table instance. Use it to read or
                ' filter by qFundCode without a string lookup.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastTBColumn() As DataColumn
            Get
                ' Returns the LastTB column reference held by this table instance, which is
                ' refreshed on clone and deserialization.
                Return Me.columnLastTB
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked deleted but not
                ' yet accepted. Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Get
                ' An index outside 0 to Count minus 1 makes Rows throw before the cast runs.
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow)
            End Get
        End Property
        
        
        
        
        
    End Class
    
End Class
End Namespace
