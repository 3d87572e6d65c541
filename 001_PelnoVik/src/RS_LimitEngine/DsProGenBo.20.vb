' Part of the DsProGenBo typed DataSet: an XML schema provider for the sp_SYSAccCheckingTool
' table, plus two typed DataTable classes that wrap the base DataTable with typed row access,
' typed row events and schema export. Each table's parameterless constructor sets the table name
' and runs InitClass inside BeginInit/EndInit. The copy constructor takes settings from an
' existing DataTable, and the deserialization and Clone paths call InitVars after the base class
' has rebuilt the table. Every cast to a typed row relies on NewRowFromBuilder creating that row
' class. When XML serialization asks for a schema, GetTypedTableSchema returns a complex type for
' a diffgram payload and adds the dataset's schema to the caller's set unless a byte comparison
' finds a matching copy already there.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_SYSAccCheckingToolDataTable
        Inherits TypedTableBase(Of sp_SYSAccCheckingToolRow)
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute pattern, so XmlSerializer calls it with its
        ''' working schema set. It returns a wrapper type and also registers the whole dataset
        ''' schema in xs as a side effect. The type's content is an open sequence: any number of XML
        ''' Schema elements (the inline schema), then one required diffgram element (the data).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is built only to read its Namespace and its serializable
            ' schema. No rows are involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs="unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is known, so
            ' unknown content passes through.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set leaves the default of 1, so exactly one diffgram
            ' element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes carry the dataset namespace and the table's type name, so a reader
            ' of the schema can identify which typed table it maps to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SYSAccCheckingToolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schema for the entire dataset, not just this table, so every table's provider ends
            ' up offering the same schema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds a schema for this target namespace is a duplicate
            ' check needed. Otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is written once into s1. Each candidate from the set is
                    ' rewritten into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write, so a shorter candidate never keeps
                        ' bytes left over from a longer one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule a candidate out without reading bytes. For
                        ' example, 1200 bytes against 1180 goes straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams one byte at a time until s1 is exhausted or a
                            ' pair differs. With equal 1200-byte streams that differ at byte 37,
                            ' Position stops at 38 and the candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The type is returned
                            ' without adding the schema again, so the set does not get a second
                            ' copy under the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and the normal exit, so the memory streams are
                    ' closed on every path out of the check.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or when no candidate matched, so a differing
            ' schema is added alongside any existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so any column or constraint setup it makes
        ''' takes effect together at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexDailyTrialBalanceMstEOYRolling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its dataset. Values it merely inherits are left to be inherited again wherever
            ' this table is placed.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a table in one culture inside a
            ' dataset in another gets its own Locale, while matching names leave it inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no dataset-level fallback here and are copied as
            ' they are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) hides this from designers' property lists. The value is simply
                ' the live row count, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row in this table the
                ' typed class. An index outside 0 to Count-1 fails inside Rows.
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised from the OnRow overrides
        ''' below, after the base events, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            ' The row must come from this table's NewRow and not yet be attached. Adding a row
            ' that belongs to a table fails in Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Dim rowpLorvoVexDailyTrialBalanceMstEOYRollingRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            ' New Object(-1) {} has upper bound -1, so it holds zero elements. Assigning it to
            ' ItemArray sets no column values and leaves each column at its default.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpLorvoVexDailyTrialBalanceMstEOYRollingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstEOYRollingRow)
            Return rowpLorvoVexDailyTrialBalanceMstEOYRollingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure only, not rows, and builds the copy through
            ' CreateInstance, which is why the cast to this class holds. InitVars then runs on the
            ' copy.
            Dim cln As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Must return this exact class. Clone's cast, and any base code that creates an empty
            ' copy of the table, depend on it.
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            ' Returns a detached row with column defaults. It is not in the table until passed to
            ' AddpLorvoVexDailyTrialBalanceMstEOYRollingRow or Rows.Add.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow and the row collection produce typed rows. Every cast to
            ' pLorvoVexDailyTrialBalanceMstEOYRollingRow in this class depends on it.
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base DataTable, which uses it when it creates
            ' arrays of rows for this table.
            Return GetType(pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event see the change
            ' before the typed event fires.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell an add, change,
                ' commit or rollback apart as with the base event.
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is applied. An exception thrown from either
            ' the base or the typed handler stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires, the row is in the Deleted state, and reading its current
            ' values throws. Handlers needing old values must use the Original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row state changes, so handlers here can still read the
            ' row's current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            ' Unlike calling Delete on the row, Rows.Remove takes the row out of the table
            ' entirely. No Deleted row is left behind for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema logic as the sp_SYSAccCheckingTool provider. Only the fixed tableTypeName
        ''' differs, so both register the same dataset schema in the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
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
            ' This value must match the class name, so a schema reader can map the type back to
            ' this table class.
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstEOYRollingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A matching dataset schema, for example one registered by another table's provider
            ' earlier in the same serialization, makes this return the type without adding
            ' anything.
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
            ' Reached for a new namespace or when no existing schema matched byte for byte under
            ' the comparison above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
        Inherits TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
        
        ''' <summary>
        ''' Builds an empty table named pLorvoVexSettlementTrnUpdateBnkAmtBySettleID, with InitClass
        ''' inside BeginInit/EndInit as in the other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared by culture name rather than by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
