' Defines strongly typed DataTable classes for a DataSet, either whole or split across partial
' declarations. Each class's public constructor names the table and runs InitClass between
' BeginInit and EndInit. The Friend constructor copies settings from a plain DataTable, and the
' serialization constructor calls InitVars to rebind column fields once the base has restored the
' table. Row-change overrides call the base first and then raise a matching typed event that
' carries the typed row. GetTypedTableSchema describes a table for XmlSerializer as a sequence of
' any inline XML Schema elements followed by one diffgram element. It then registers the dataset
' schema in the supplied set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spWrapAccountForceSellingDataTable
            Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
            
            ''' <summary>
            ''' Returns the complex type describing this table's XML form. As a side effect, it
            ''' leaves the dataset's schema in xs without adding a second copy when an identical one
            ''' is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is built on every call only to read its Namespace and its
                ' serializable schema, so each call pays for constructing the whole dataset.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' which is where an inline schema travels; Decimal.MaxValue as MaxOccurs means
                ' unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires the diffgram block; with MinOccurs 1 and the
                ' default MaxOccurs of 1, exactly one such element must follow any inline schema.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates diffgram content only where a declaration is known and
                ' skips it otherwise, so arbitrary row data does not fail validation.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value comes from a new dsCALSAVOAccounting instance. Changing the
                ' dataset's Namespace therefore changes what every table's schema advertises.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' tableTypeName is a literal copy of the class name, so renaming the class without
                ' editing this string makes the schema advertise a name that no longer exists.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spWrapAccountForceSellingDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence becomes the content model only after both wildcards are in it, so
                ' their order is schema inline first and diffgram second.
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema is registered yet under the dataset's target namespace, the
                ' comparison is skipped and the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized candidate schema once. s2 is reused and refilled for
                    ' each already-registered schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace, so each of them is
                        ' checked until one proves byte-identical.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) discards the previous schema's bytes; without it a
                            ' shorter schema would be compared with leftover bytes from an earlier
                            ' one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first because it is cheap and unequal
                            ' lengths can never match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, and the loop stops at the first
                                ' differing byte. For example, with two 500-byte schemas differing
                                ' at byte index 37, the loop ends with s1.Position at 38, not 500,
                                ' and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned at once and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early, finishes the loop, or throws from Write or the enumeration.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds nothing under the namespace or holds only schemas that
                ' differ byte-wise, in which case the dataset schema is added alongside them.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spCreateWrapFeeAccrualJournalDataTable
            Inherits TypedTableBase(Of spCreateWrapFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Creates the empty typed table. TableName is set before initialisation, and InitClass
            ''' runs inside BeginInit/EndInit so column setup is applied as one batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeeAccrualJournal"
                Me.BeginInit
                ' InitClass in this class has an empty body, so the table ends up with no columns.
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. Columns and rows of the
                ' source table are not copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Used during binary deserialization. The base restores the table's contents from
                ' info, and InitVars then rebinds fields, which this class does not have.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count includes rows in every row state, including ones marked Deleted
                    ' but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeeAccrualJournalRow
                Get
                    ' An out-of-range index throws from Rows. The cast holds because
                    ' NewRowFromBuilder makes every row of this table a typed row.
                    Return CType(Me.Rows(index),spCreateWrapFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only from the matching OnRow overrides in
            ''' this class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanging As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanged As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleting As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleted As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                ' The row must have been made by this table's NewRow; adding a row that belongs to
                ' another table throws from Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds.
                Dim rowspCreateWrapFeeAccrualJournalRow As spCreateWrapFeeAccrualJournalRow = CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
                ' An empty value array leaves every column at its default. With no columns defined
                ' in this table, the row carries no values at all.
                Dim columnValuesArray() As Object = New Object() {}
                rowspCreateWrapFeeAccrualJournalRow.ItemArray = columnValuesArray
                ' Adding the row raises the Changing and Changed events with action Add before the
                ' row is returned.
                Me.Rows.Add(rowspCreateWrapFeeAccrualJournalRow)
                Return rowspCreateWrapFeeAccrualJournalRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then rebinds the clone's own fields.
                Dim cln As spCreateWrapFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateWrapFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this wherever it needs a new table of the same type, such
                ' as in Clone; returning a plain DataTable would break the cast in Clone.
                Return New spCreateWrapFeeAccrualJournalDataTable()
            End Function
            
            ''' <summary>
            ''' This method is empty because the table declares no column fields to rebind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' This method is empty, so no columns, keys or constraints are defined for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                ' The returned row is detached. It is not in Rows until passed to
                ' AddspCreateWrapFeeAccrualJournalRow.
                Return CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This is the single place where the typed row class is chosen. Every NewRow call,
                ' and every row the base creates while loading, comes through here.
                Return New spCreateWrapFeeAccrualJournalRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base uses this type when it needs to create arrays of rows, so it must match
                ' the class built in NewRowFromBuilder.
                Return GetType(spCreateWrapFeeAccrualJournalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base runs first, so the untyped RowChanged handlers see the change before
                ' the typed subscribers do.
                MyBase.OnRowChanged(e)
                ' Checking for subscribers first avoids building the event-args object when nobody
                ' listens.
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanged(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Handlers attached to the base RowChanging event run first, and an exception
                ' thrown by either set of handlers stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanging(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The typed Deleted event receives the same row and action that the base event
                ' reported.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleted(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the deletion takes effect, so typed handlers can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleting(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                ' Rows.Remove detaches the row outright rather than marking it Deleted, so no
                ' pending delete is left for a later adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This builds the same schema as the other typed tables. Only the tableTypeName
            ''' literal differs, so changes to the shape must be made in every copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
                ' This literal must track the class name spCreateWrapFeeAccrualJournalDataTable.
                attribute2.FixedValue = "spCreateWrapFeeAccrualJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The same byte-for-byte deduplication applies: the dataset schema is added to xs
                ' only if no identical copy exists under its namespace.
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
                ' Reached when no identical schema was found among those already registered.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
            Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
            
            ''' <summary>
            ''' The three column fields let the typed properties return columns without looking them
            ''' up by name. Each field stays Nothing until assigned.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnEOMDate As DataColumn
            
            Private columnWrapFeePayDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name literal is what the base uses when matching this table by name,
                ' so renaming it affects lookups and XML element names.
                Me.TableName = "LorvoVexWrapFeeAccrualTmpPmt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor copies only the settings that differ from the owning dataset,
                ' so the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale is compared by culture name, so two cultures with the same name count as
                ' equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, but columns and rows are not.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' InitVars runs after the base has restored the columns from info, so anything it
                ' binds can find them.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns whatever column is currently bound to the field, or Nothing if none
                    ' has been bound.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnWrapFeePayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts rows in every state, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An out-of-range index throws from Rows. The cast assumes every row was built as
            ''' LorvoVexWrapFeeAccrualTmpPmtRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualTmpPmtRow
                Get
                    Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualTmpPmtRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
