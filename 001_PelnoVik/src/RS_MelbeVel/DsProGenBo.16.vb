' Holds part of the typed DataSet DsProGenBo: nested DataTable classes whose rows are exposed as
' typed row classes, plus a shared-style routine each table offers to XML serialization for
' describing itself. A table is built in one of three ways: empty (naming it and running
' InitClass), by copying settings from an existing DataTable, or from serialization data followed
' by InitVars. Row changes go through the DataTable base class first and are then re-raised as
' typed events that carry the typed row. GetTypedTableSchema returns a wrapper type and adds the
' dataset's schema to the caller's XmlSchemaSet unless a matching copy is already registered.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SYSAccCheckingToolDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
        
        ''' <summary>
        ''' Called by XML serialization through the XmlSchemaProvider hook. It builds a complex type
        ''' describing this table as an optional embedded schema followed by a diffgram, and makes
        ''' sure xs can resolve that content. As a side effect, xs gains the dataset schema unless a
        ''' matching schema is already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created only to read its Namespace and its serializable
            ' schema; it holds none of the caller's data.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First particle: zero or more elements from the XML Schema namespace, processed
            ' laxly, so an inline schema may precede the data or be left out; a MaxOccurs of
            ' Decimal.MaxValue means unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: one required element from the diffgram namespace, which carries the
            ' row data; MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the dataset namespace and this class's own name, letting
            ' a reader tell which table class the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_SYSAccCheckingToolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas for the same target
            ' namespace; otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1; each candidate is then
                    ' written into s2, which is reused by truncating it to zero first.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate cheaply; for example, 1,840
                        ' bytes against 1,902 skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or a pair of bytes differs.
                            ' ReadByte advances before the comparison fails, so a difference at
                            ' byte 10 of 2,000 leaves Position at 11, short of the end; that
                            ' candidate is dropped and the search goes on.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned and
                            ' xs is left untouched, so the same schema is not added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally, so they are released both on the early
                    ' Return and when a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace, or when no candidate matched; the
            ' dataset schema is added before the type is returned.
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
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        
        ''' <summary>
        ''' Default constructor: names the table, then wraps InitClass in BeginInit/EndInit so the
        ''' table setup is applied as a single initialization.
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
        
        ''' <summary>
        ''' Builds a typed table from an existing DataTable's settings, without copying its rows or
        ''' columns. table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source differs from its
            ' own DataSet. When the values match, they stay unset and keep following whichever
            ' dataset holds the new table. Prefix and MinimumCapacity are copied in every case.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name; for example, "en-US" against "en-GB" differs, so the
            ' source locale is set explicitly.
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
        ''' Deserialization constructor: the base restores the table from info, and InitVars then
        ''' rebinds typed state to the restored columns.
        ''' </summary>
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
                ' Same value as Rows.Count, so it includes rows marked Deleted that have not yet
                ' been accepted. Browsable(false) hides the property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Get
                ' Default property, so callers can write table(i). The cast holds because
                ' NewRowFromBuilder creates every row as the typed class. An index outside 0 to
                ' Count-1 fails in Rows.
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow overrides below, after the matching base
        ''' DataTable events.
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
            ' Appends a row that already exists, normally one from
            ' NewpLorvoVexDailyTrialBalanceMstEOYRollingRow; Rows.Add rejects a row that belongs
            ' to another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            ' Creates, fills and appends a row in one call. The value array is empty because
            ' InitClass defines no columns here, so assigning ItemArray sets no values.
            Dim rowpLorvoVexDailyTrialBalanceMstEOYRollingRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpLorvoVexDailyTrialBalanceMstEOYRollingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstEOYRollingRow)
            Return rowpLorvoVexDailyTrialBalanceMstEOYRollingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone copies the structure and creates the copy through CreateInstance, so the
            ' cast to this type holds. InitVars then points any typed column references at the
            ' clone's columns rather than the source's.
            Dim cln As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new instance, such as in Clone or
            ' Copy, which keeps copies typed.
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds typed column references once the columns exist. This table defines none, so the
        ''' body is empty, but the deserialization constructor and Clone still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Defines the table's columns during construction; it is empty here, so the table starts
        ''' with no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            ' Returns a detached typed row that has the table's schema; the row is not in Rows
            ' until it is added.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this, which makes every row in the table the typed row class; the casts
            ' in Item and in the event overrides rely on that.
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type the table produces.
            Return GetType(pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Each of the four overrides calls the base first, so untyped handlers run before the
            ' typed event. The typed event is raised only when a handler is attached, and e.Action
            ' (for example Add or Change) is passed through unchanged.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so handlers see the row as it was being edited,
            ' not as committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after deletion. The row is then in the Deleted state, so only its original
            ' values can still be read, not its current ones.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            ' Rows.Remove deletes the row and takes it out of the collection at once. A row
            ' removed this way no longer shows up as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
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
            ' This name identifies the trial-balance table class in the fixed attribute; it
            ' differs from the checking-tool table's value.
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstEOYRollingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the routine above, a schema with the same namespace already in xs is compared
            ' byte for byte before the dataset schema is added, so repeated calls do not register
            ' it twice.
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
                    ' Both streams are released whether the loop finds a match, finishes without
                    ' one, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found; after this call, xs holds the dataset
            ' schema for later lookups.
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
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
        
        ''' <summary>
        ''' Same construction as the trial-balance table: the table is named, then InitClass runs
        ''' inside BeginInit/EndInit.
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
        
        ''' <summary>
        ''' Copies settings, not rows or columns, from an existing table. Settings that match the
        ''' source's DataSet are left unset so they keep following the containing dataset, and
        ''' table.DataSet must be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        ''' Restores the table from serialized state and then calls InitVars to rebind typed state
        ''' to the restored columns.
        ''' </summary>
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
                ' Rows.Count, which includes rows that are marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
