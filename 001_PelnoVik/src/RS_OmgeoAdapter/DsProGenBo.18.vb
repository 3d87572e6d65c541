' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet, each exposing its
' columns as cached DataColumn fields and its rows as typed row objects. A table's public
' constructor creates its columns in InitClass between BeginInit and EndInit. Clone and
' deserialization rebind the cached fields by column name through InitVars, because those paths
' build columns without running InitClass. Row edits and deletions pass through the On* overrides,
' which raise the typed events. GetTypedTableSchema supplies the XML schema used when a table is
' serialized, and adds the DataSet's schema to the caller's schema set only when no byte-identical
' copy is already in it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML and makes sure the set
            ''' passed in holds the DsProGenBo schema. The type is a sequence of any number of
            ''' elements from the XML Schema namespace, then at least one element from the diffgram
            ''' namespace, with fixed namespace and tableTypeName attributes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear
                ' zero or more times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected here.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value pins the namespace attribute to the DataSet's own Namespace, so
                ' the table type only matches data written for this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectActiveFundListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the target namespace is not in the set yet, the comparison is skipped and the
                ' schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each schema already
                        ' registered under the same namespace is then written to s2 and compared
                        ' against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it must be emptied first;
                            ' otherwise each write would append to the previous schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot hold the same schema, so the
                            ' byte loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time. The loop stops at the end
                                ' of s1 or right after the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Finding s1 fully consumed counts as a match. The method then
                                ' returns without adding a second copy of the schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, whether the match
                        ' returned early or the loop ran out of candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched, so the
                ' DataSet schema is added exactly here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexManualJournalTrnSelectExpImpDataTable
            Inherits TypedTableBase(Of pLorvoVexManualJournalTrnSelectExpImpRow)
            
            ''' <summary>
            ''' Cached column references that back the typed accessors and row properties. InitClass
            ''' sets them on construction; InitVars resets them after Clone or deserialization.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnmnMJExp As DataColumn
            
            Private columnmnImputed As DataColumn
            
            ''' <summary>
            ''' Creates the table with its three columns. BeginInit and EndInit bracket InitClass so
            ''' that column setup is treated as one initialisation step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexManualJournalTrnSelectExpImp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns.
            ''' CaseSensitive, Locale (compared by its string form) and Namespace are taken only
            ''' when they differ from the source table's DataSet, so values inherited from the
            ''' DataSet are not fixed on this table. The source table must belong to a DataSet,
            ''' because table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then points the cached fields at those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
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
            Public ReadOnly Property mnMJExpColumn() As DataColumn
                Get
                    Return Me.columnmnMJExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnImputedColumn() As DataColumn
                Get
                    Return Me.columnmnImputed
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property lists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at a zero-based index to the typed row. An index outside 0 to Count-1
            ''' throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexManualJournalTrnSelectExpImpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexManualJournalTrnSelectExpImpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events are raised by the OnRow* overrides below, and only while a
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanging As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanged As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleting As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleted As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, normally one taken from
            ''' NewpLorvoVexManualJournalTrnSelectExpImpRow; Rows.Add rejects a row that already
            ''' belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position through ItemArray, in the column order set by
            ''' InitClass. For example, ("F1", 10.5D, 2D) gives qFundCode "F1", mnMJExp 10.5 and
            ''' mnImputed 2. The row is then added and returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal qFundCode As String, ByVal mnMJExp As Decimal, ByVal mnImputed As Decimal) As pLorvoVexManualJournalTrnSelectExpImpRow
                Dim rowpLorvoVexManualJournalTrnSelectExpImpRow As pLorvoVexManualJournalTrnSelectExpImpRow = CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, mnMJExp, mnImputed}
                rowpLorvoVexManualJournalTrnSelectExpImpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexManualJournalTrnSelectExpImpRow)
                Return rowpLorvoVexManualJournalTrnSelectExpImpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexManualJournalTrnSelectExpImpDataTable = CType(MyBase.Clone,pLorvoVexManualJournalTrnSelectExpImpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexManualJournalTrnSelectExpImpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A name not present in Columns leaves its field as
            ''' Nothing, and the matching accessor then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnmnMJExp = MyBase.Columns("mnMJExp")
                Me.columnmnImputed = MyBase.Columns("mnImputed")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the ItemArray order used by
                ' AddpLorvoVexManualJournalTrnSelectExpImpRow.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnmnMJExp = New DataColumn("mnMJExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnMJExp)
                Me.columnmnImputed = New DataColumn("mnImputed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnImputed)
                ' Rows added to the table must have a non-null qFundCode of at most 15 characters.
                ' The two decimal columns are read-only, so their values cannot be changed once a
                ' row is in the table.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnmnMJExp.ReadOnly = true
                Me.columnmnImputed.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's columns. It becomes part of the table
            ''' only when passed to an Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexManualJournalTrnSelectExpImpRow() As pLorvoVexManualJournalTrnSelectExpImpRow
                Return CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow build the typed row class, which is what allows the CType casts in this
            ''' class to succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexManualJournalTrnSelectExpImpRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds, for example when an array of rows is
            ''' created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexManualJournalTrnSelectExpImpRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first. The typed Changed event then receives the same row, cast
            ''' to the typed class, and the same action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanged(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row change is committed, so handlers see it while the change is
            ''' still pending.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanging(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted. The typed event carries the row and the action
            ''' from the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleted(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, after the base handling for the deleting notification.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleting(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely. Unlike Delete, it leaves
            ''' no deleted row state behind in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works like the schema method of the previous table; only the fixed tableTypeName
            ''' value differs, so both share the same DataSet schema entry in the set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
                ' This fixed name identifies which typed table the serialized element belongs to.
                attribute2.FixedValue = "pLorvoVexManualJournalTrnSelectExpImpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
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
                ' Reached only when no byte-identical DsProGenBo schema was found under the target
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetLimitPercentageDataTable
            Inherits TypedTableBase(Of pGetLimitPercentageRow)
            
            ''' <summary>
            ''' Creates the table under the name "pGetLimitPercentage"; its columns come from
            ''' InitClass, inside the BeginInit and EndInit bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetLimitPercentage"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Takes the same table-level settings from an existing table as the constructor of the
            ''' previous table: each value is copied only where it differs from the source DataSet,
            ''' and the source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            
            
            
            
        End Class
        
    End Class
    
End Namespace
