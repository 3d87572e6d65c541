' Defines typed table classes nested in the DsProAgyBo DataSet. Each table keeps references to its
' columns in fields, offers typed add, new and remove helpers for rows, and re-raises the base
' DataTable row events as typed events. A table can be built in three ways: the public constructor
' builds its columns, the Friend constructor copies settings from an existing table, and the
' serialization constructor restores the table and then re-links the column fields.
' GetTypedTableSchema is the XML schema provider hook that describes a table to serializers and
' registers the dataset schema at most once per identical copy. Option Strict Off allows implicit
' narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvAgencyClosingDateHstSortDescDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvAgencyClosingDateHstSortDescRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the DsProAgyBo schema is in
            ''' xs. The type is a sequence of two wildcard particles plus two fixed attributes. It
            ''' returns the same type object whether or not the dataset schema had to be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
                ' schema, so this works without an existing dataset instance.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, processed laxly, so an inline schema may come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard leaves MaxOccurs at its default of 1 and sets MinOccurs to
                ' 1, so exactly one diffgram element must follow.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the type to the dataset's namespace, so a
                ' reader can match the serialized table to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value must match the class name; if the class is renamed, this string
                ' must be updated too.
                attribute2.FixedValue = "pvAgencyClosingDateHstSortDescDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds no schema for this target namespace, the comparison block is skipped
                ' and dsSchema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate schema in the
                        ' namespace is then written into s2 for a byte-by-byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so that bytes left over from a
                            ' longer earlier candidate cannot affect the length check or the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length are skipped without comparing. For
                            ' example, 1200 bytes against 1180 bytes moves straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step together. The loop stops
                                ' at the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The existing schema is
                                ' kept and the method returns without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when the namespace is absent or no candidate matched. If a
                ' non-matching schema shares the namespace, both schemas end up in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spReCalcAgentBaseCommTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of spReCalcAgentBaseCommTrnRow)
            
            ''' <summary>
            ''' Holds the TotRecords column. InitClass sets it for a newly built table, and InitVars
            ''' sets it again after cloning or deserialization.
            ''' </summary>
            Private columnTotRecords As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named spReCalcAgentBaseCommTrn. Its columns are built by
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spReCalcAgentBaseCommTrn"
                ' BeginInit and EndInit wrap InitClass so that the column setup happens in
                ' initialization mode and is completed as one step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a table that copies naming and settings from another table. Only settings
            ''' that differ from the source's DataSet are copied, so matching ones keep their
            ''' defaults.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read here, so the source table must belong to a DataSet or this
                ' line fails.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, so two culture objects with the
                ' same name count as equal and no copy is made.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without checks. Columns and rows are not
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when deserializing. The base constructor restores the columns and rows from
            ''' info, and InitVars then points the column field at the restored TotRecords column,
            ''' because InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotRecordsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotRecords
                End Get
            End Property
            
            ''' <summary>
            ''' This is the Rows count, so it includes rows marked Deleted that have not yet been
            ''' accepted. It is hidden from property browsers.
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
            ''' Returns the row at the given position, cast to the typed row. The cast works because
            ''' NewRowFromBuilder creates every row as this type. An out-of-range index throws from
            ''' the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spReCalcAgentBaseCommTrnRow
                Get
                    Return CType(Me.Rows(index),spReCalcAgentBaseCommTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised from the On... overrides below, after the base
            ''' table's own event processing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spReCalcAgentBaseCommTrnRowChanging As spReCalcAgentBaseCommTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spReCalcAgentBaseCommTrnRowChanged As spReCalcAgentBaseCommTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spReCalcAgentBaseCommTrnRowDeleting As spReCalcAgentBaseCommTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spReCalcAgentBaseCommTrnRowDeleted As spReCalcAgentBaseCommTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspReCalcAgentBaseCommTrnRow(ByVal row As spReCalcAgentBaseCommTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspReCalcAgentBaseCommTrnRow(ByVal TotRecords As Integer) As spReCalcAgentBaseCommTrnRow
                Dim rowspReCalcAgentBaseCommTrnRow As spReCalcAgentBaseCommTrnRow = CType(Me.NewRow,spReCalcAgentBaseCommTrnRow)
                ' The array order must match the column order set up in InitClass. This table has
                ' only TotRecords, so the array has one element.
                Dim columnValuesArray() As Object = New Object() {TotRecords}
                rowspReCalcAgentBaseCommTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspReCalcAgentBaseCommTrnRow)
                Return rowspReCalcAgentBaseCommTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Base Clone copies the schema into an instance made by CreateInstance. InitVars
                ' then points the clone's column field at the clone's own TotRecords column
                ' instead of a column that is no longer in use.
                Dim cln As spReCalcAgentBaseCommTrnDataTable = CType(MyBase.Clone,spReCalcAgentBaseCommTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this to get an instance of this typed class rather than
                ' a plain DataTable.
                Return New spReCalcAgentBaseCommTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the column by name. If no column named TotRecords exists, the field
                ' becomes Nothing and TotRecordsColumn returns Nothing.
                Me.columnTotRecords = MyBase.Columns("TotRecords")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' An Integer column with no expression, mapped as an XML element.
                Me.columnTotRecords = New Global.System.Data.DataColumn("TotRecords", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotRecords)
                ' ReadOnly is set after the column is added, which stops callers from editing
                ' TotRecords through the column.
                Me.columnTotRecords.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspReCalcAgentBaseCommTrnRow() As spReCalcAgentBaseCommTrnRow
                ' Returns a detached typed row. It is not in Rows until it is passed to
                ' AddspReCalcAgentBaseCommTrnRow.
                Return CType(Me.NewRow,spReCalcAgentBaseCommTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this whenever it creates a row, which is why every row in
                ' Rows is a spReCalcAgentBaseCommTrnRow.
                Return New spReCalcAgentBaseCommTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates row arrays.
                Return GetType(spReCalcAgentBaseCommTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged handlers fire before the
                ' typed event. The Nothing check skips creating event arguments when there are no
                ' subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.spReCalcAgentBaseCommTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent spReCalcAgentBaseCommTrnRowChanged(Me, New spReCalcAgentBaseCommTrnRowChangeEvent(CType(e.Row,spReCalcAgentBaseCommTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change takes effect. An exception from a handler here stops the
                ' change from going through.
                MyBase.OnRowChanging(e)
                If (Not (Me.spReCalcAgentBaseCommTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent spReCalcAgentBaseCommTrnRowChanging(Me, New spReCalcAgentBaseCommTrnRowChangeEvent(CType(e.Row,spReCalcAgentBaseCommTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row has been marked deleted. The row is cast to the typed class
                ' even though its values are then only readable in their original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spReCalcAgentBaseCommTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spReCalcAgentBaseCommTrnRowDeleted(Me, New spReCalcAgentBaseCommTrnRowChangeEvent(CType(e.Row,spReCalcAgentBaseCommTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted. As with the changing event, throwing
                ' here stops the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spReCalcAgentBaseCommTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spReCalcAgentBaseCommTrnRowDeleting(Me, New spReCalcAgentBaseCommTrnRowChangeEvent(CType(e.Row,spReCalcAgentBaseCommTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespReCalcAgentBaseCommTrnRow(ByVal row As spReCalcAgentBaseCommTrnRow)
                ' Rows.Remove takes the row out of the table completely. Unlike Delete, it leaves
                ' no Deleted row behind for later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema routine as the first table's. Only the tableTypeName value differs, so
            ''' the two copies should be kept in step when edited.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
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
                ' This fixed type name must stay equal to this class's name.
                attribute2.FixedValue = "spReCalcAgentBaseCommTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 each time keeps one candidate's bytes from mixing into
                            ' the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' A comparison that runs to the end of s1 counts as a match, and
                                ' the method returns without adding the schema again.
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
                ' Adds the dataset schema when no candidate was judged to match. A different
                ' schema with the same namespace stays in xs alongside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentTrailerCommCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentTrailerCommCalsavoRow)
            
            ''' <summary>
            ''' Creates an empty table whose name keeps the leading underscore used in the class
            ''' name. Its columns are built inside a BeginInit and EndInit pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentTrailerCommCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table in the same way as the other table's Friend
            ''' constructor. The source must belong to a DataSet because its DataSet's settings are
            ''' read.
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
            ''' Restores the table from serialized data. InitVars then re-links the column fields,
            ''' because InitClass does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached column reference. The reference is only valid
            ''' after InitClass or InitVars has set it for this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached qAgentComCategory column. After Clone or deserialization, it is
            ''' valid only once InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached Rank column, following the same rules as the other column
            ''' properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRank
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached qCurrencyCode column. It is set together with the other column
            ''' fields, not on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached qTrailerComType column. It is Nothing if the table has no column
            ''' with that name when InitVars runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrailerComTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrailerComType
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
