' Defines typed DataTable classes for the DsProGenBo typed DataSet, along with the XML schema hook
' each table exposes. Each GetTypedTableSchema builds a complex type describing a table as
' optional XML Schema content followed by one diffgram element. That type is tagged with the
' dataset namespace and the table type name. The method also adds the dataset schema to the
' caller's schema set unless a matching one is already there. The table classes run their setup
' through BeginInit, InitClass and EndInit, make NewRow and Clone return the typed row and table
' classes, and raise typed row events after the base events.
Option Strict Off
Option Explicit On


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SYSAccCheckingToolDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
        
        ''' <summary>
        ''' Returns the wrapper complex type for this table and makes sure xs holds the whole
        ''' DsProGenBo schema; the returned type is built the same way whether or not that schema
        ''' gets added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new DsProGenBo instance is created only to read the dataset namespace and its
            ' serializable schema; no data from it is used.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard allows zero or more elements from the XML Schema namespace ahead
            ' of the data; Lax validates them only where a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires one element from the diffgram namespace; MaxOccurs is
            ' left at its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' FixedValue pins this attribute to the dataset namespace, so the type records which
            ' dataset the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' A literal string, so renaming the class does not change the value written here.
            attribute2.FixedValue = "sp_SYSAccCheckingToolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the schema of the whole dataset, not just this table,
            ' so every table's method registers the same schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only when the set already holds a schema for this
            ' target namespace; otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1, and each candidate is serialized into
                    ' s2, which SetLength(0) empties first so bytes from the previous candidate
                    ' never remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared before any bytes are read. For example, a 4000-byte
                        ' s1 against a 3990-byte candidate skips that candidate at once.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their end, so both are
                            ' rewound before the byte-by-byte walk.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty; all the work happens in the condition, where
                            ' each ReadByte advances s1 and s2 together by one byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once the walk reaches the end of s1, the candidate counts as a match
                            ' and the method returns early, so dsSchema is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or no candidate of matching length
            ' reached the end of the walk.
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
        ''' BeginInit and EndInit bracket InitClass so column setup happens as initialization, and
        ''' the table is complete once the constructor returns.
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
        ''' Copies table-level settings from an untyped table. The source must belong to a DataSet,
        ''' because table.DataSet is dereferenced with no null check. Neither its columns nor its
        ''' rows are copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values, so values left equal keep following the dataset. Prefix and
            ' MinimumCapacity are always copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names; an "en-US" table in an "en-US" dataset
            ' leaves Locale unset here.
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
        ''' The base constructor restores the table from the serialized info; InitVars then runs to
        ''' rebind member references to the restored columns.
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
                ' Equals Rows.Count, which includes rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Get
                ' The cast holds because NewRowFromBuilder creates every row as the typed class;
                ' an index outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, each after the base class has
        ''' raised its untyped counterpart.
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
            ' Rows.Add throws if the row already belongs to a table, and also if it was created by
            ' a different table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            ' A zero-length ItemArray assigns no column values, which matches a table whose empty
            ' InitClass defines no columns; the row is added with its defaults.
            Dim rowpLorvoVexDailyTrialBalanceMstEOYRollingRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpLorvoVexDailyTrialBalanceMstEOYRollingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstEOYRollingRow)
            Return rowpLorvoVexDailyTrialBalanceMstEOYRollingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without data and creates the copy through
            ' CreateInstance, which is why the cast succeeds; InitVars is then rerun on the copy.
            Dim cln As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
        End Function
        
        ''' <summary>
        ''' Empty, because this table has no column fields to rebind; the serialization constructor
        ''' and Clone still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so the table gets no columns during construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            ' Returns a detached row; it becomes part of the table only after it is passed to the
            ' Add method above or to Rows.Add.
            Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call ends up here, which is why the typed casts elsewhere in this class
            ' succeed.
            Return New pLorvoVexDailyTrialBalanceMstEOYRollingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Must name the same class that NewRowFromBuilder constructs, or the base table and
            ' the typed casts would disagree about the row type.
            Return GetType(pLorvoVexDailyTrialBalanceMstEOYRollingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base class runs first, so the untyped RowChanged event fires before the typed
            ' one. The typed event and its wrapper object are skipped when nothing has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same order as OnRowChanged, but runs while the change is still pending;
            ' e.Action names that pending action.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row arrives already in the Deleted state, so handlers that read its current
            ' column values will get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            ' Rows.Remove takes the row out of the table immediately instead of marking it
            ' Deleted, so no pending deletion remains; row.Delete would mark it instead.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works like the schema method of the table above; only the tableTypeName literal differs.
        ''' It is the method named by this class's XmlSchemaProvider attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new dataset instance is used only for its namespace and schema.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' One diffgram element is required after the optional XML Schema content.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' A literal string that must match this table class if the value is meant to identify
            ' it.
            attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstEOYRollingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The check for an already-registered schema is needed only when xs has this target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop advances both streams one byte per test until s1 is
                            ' exhausted or a read differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match and prevents a second
                            ' Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are released on every exit path, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when no match of equal length was found.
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
        ''' Setup follows the same BeginInit, InitClass, EndInit order as the table above, with this
        ''' table's own name.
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
        ''' As in the table above, the source must belong to a DataSet, and only settings that
        ''' differ from the dataset are copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the dataset's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the serialized table before InitVars rebinds member references.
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
                ' Counts every row in Rows, including rows marked Deleted and not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
