' Partial typed DataSet table classes nested in DsProGenBo. They cover one table's XML schema
' provider, the full typed table for pLorvoVexDailyTrialBalanceMstEOYRolling, and the constructors
' and Count of pLorvoVexSettlementTrnUpdateBnkAmtBySettleID. Constructors set the table name and
' run InitClass between BeginInit and EndInit. The deserialization constructor and Clone call
' InitVars afterwards. Row change and delete overrides first run the base DataTable handlers, then
' re-raise the notice as typed events. Each GetTypedTableSchema builds an XML complex type and
' adds the dataset's schema to the caller's XmlSchemaSet unless it finds a matching copy already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_SYSAccCheckingToolDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
            
            ''' <summary>
            ''' Builds the complex type for this table and keeps the caller's schema set holding the
            ''' dataset schema at most once. The type accepts any number of XML Schema elements
            ''' followed by one diffgram element, and it carries fixed attributes naming the dataset
            ''' namespace and this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new, empty dataset is created only to read its Namespace and its serializable
                ' schema; no rows are loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part hold
                ' zero or more elements of the XML Schema namespace. Lax processing validates them
                ' only where a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MaxOccurs is left at its default of 1, so with MinOccurs 1 exactly one diffgram
                ' element must follow the schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader recover which dataset namespace and which
                ' table class the payload belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_SYSAccCheckingToolDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is what gets compared against, and possibly added to, the caller's
                ' set below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already has schemas for this target
                ' namespace. Otherwise control goes straight to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and reused as the reference
                        ' for every candidate in the set.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate so bytes from a longer earlier
                            ' schema cannot linger past the new content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is a cheap first filter. For example, a 1200-byte reference
                            ' against a 1180-byte candidate skips the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso stops the reads once s1 is at its end, so both streams
                                ' advance one byte per pass until a pair differs or s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The method treats s1 reaching its end as finding the schema
                                ' already present, and it returns the type without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams on the early return, on normal exit
                        ' and on an exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate compared equal, so the
                ' dataset schema is added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            
            ''' <summary>
            ''' The table name is set before initialization. InitClass runs between BeginInit and
            ''' EndInit so schema changes are applied as one batch; InitClass adds nothing here.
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
            ''' Copies settings from an existing untyped table. table.DataSet must not be Nothing,
            ''' because the first comparison reads its CaseSensitive.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' dataset's. Values the table merely inherits are left to keep following the
                ' dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so, for example, en-US against
                ' en-US copies nothing, while fr-FR against en-US copies fr-FR.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no dataset-level counterpart here and are always
                ' copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from the serialized data. InitVars must run
            ''' after it so any field bindings refer to the restored table, and here InitVars has no
            ''' body.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is simply the
            ''' live number of rows in the collection, including rows marked Deleted.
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
            ''' The default property lets callers write table(i) to get a typed row. An index
            ''' outside 0 to Count minus 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This and the three events below are raised only from the OnRow overrides further
            ''' down, each after the base DataTable event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to this or another table. Rows should
            ''' come from NewpLorvoVexDailyTrialBalanceMstEOYRollingRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                ' NewRow yields the typed row class because of the NewRowFromBuilder override
                ' below, so the CType cannot fail.
                Dim rowpLorvoVexDailyTrialBalanceMstEOYRollingRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                ' InitClass defines no columns here, so the value array is empty, and assigning it
                ' leaves the new row's values unchanged.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpLorvoVexDailyTrialBalanceMstEOYRollingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstEOYRollingRow)
                Return rowpLorvoVexDailyTrialBalanceMstEOYRollingRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' this class succeeds. InitVars is then called on the copy.
                Dim cln As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what lets Clone and other base-class copies
                ' produce this type rather than a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable()
            End Function
            
            ''' <summary>
            ''' Empty here, so Clone and the deserialization constructor have nothing to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so the public constructor creates a table with no columns of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The returned row is detached: it holds no place in Rows until passed to the Add
            ''' method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the base class creates for this table goes through here, which
                ' guarantees the typed row class throughout.
                Return New pLorvoVexDailyTrialBalanceMstEOYRollingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table produces.
                Return GetType(pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so the ordinary RowChanged subscribers run before the
                ' typed event. The Nothing check skips building event args when no typed handler
                ' is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The same pattern as OnRowChanged. An exception thrown by a Changing handler
                ' propagates out and cancels the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row in the event args is already in the Deleted state, so handlers reading
                ' its current values get an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the delete takes effect, so handlers can still read the row's values
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstEOYRollingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                ' Rows.Remove drops the row from the collection at once. Unlike calling Delete on
                ' the row, it leaves no Deleted row for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same procedure as the schema provider of the first table above. Only the fixed
            ''' tableTypeName value differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, because MaxOccurs keeps its default of
                ' 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value must match this class name so a reader can identify the table
                ' class.
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstEOYRollingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Without any schema for the target namespace in the set, the comparison is
                ' skipped and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The reference bytes are produced once, outside the loop over candidates.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here leaves the set unchanged, so repeated calls do
                                ' not keep adding the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whichever way the Try block exits.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No match was found, so the dataset schema joins the caller's set.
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
            ''' Names the table, then runs InitClass inside a BeginInit and EndInit pair.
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
            ''' The source table must belong to a dataset, since its DataSet properties are read
            ''' without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are taken over only when the source
                ' overrides the dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Always copied, whatever the dataset holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base class restores the serialized table, then InitVars runs to bind any fields
            ''' to the restored state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from designer property grids and always equal to Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
