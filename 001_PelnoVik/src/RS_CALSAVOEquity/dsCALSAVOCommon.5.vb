' Continues the dsCALSAVOCommon typed data set with three nested typed tables: the end of
' paaDORDAVIOCurrencyCalsavoLookUpDataTable, the whole pDynamicLookUpDataTable and the start of
' aaDORDAVIOSectorKLSECalsavoDataTable. The two GetTypedTableSchema functions hand the XML
' serializer a complex type whose fixed attributes tie the table to the data set namespace and its
' table type name. They also add the shared data set schema to the caller's schema set, unless a
' matching copy is already there. pDynamicLookUpDataTable has no columns; its rows are made
' through NewRowFromBuilder, cast back to the typed row in Item and in the event overrides, and
' its row events are raised as typed events after the base DataTable handling.
' aaDORDAVIOSectorKLSECalsavoDataTable exposes four cached column objects with the same copy and
' restore constructors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOCurrencyCalsavoLookUpRow)
            
            ''' <summary>
            ''' Builds the complex type the XML serializer uses for this table and, as a side
            ''' effect, makes sure the data set's own schema is in xs, so repeated calls with one
            ''' set rely on the duplicate check below to avoid a second add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsCALSAVOCommon is created only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data; Decimal.MaxValue is how the schema
                ' object model expresses an unbounded maxOccurs.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, the format
                ' a DataSet writes rows in along with their change state; Lax means such elements
                ' are validated when a schema for them is known and passed over otherwise.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the data set's namespace, so the table type is tied to dsCALSAVOCommon's
                ' schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The second fixed attribute carries the table type name, so a schema reader can
                ' map this complex type back to paaDORDAVIOCurrencyCalsavoLookUpDataTable.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOCurrencyCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The data set's schema is added to xs only when no schema already in the set
                ' under its target namespace matches it. Each table type of dsCALSAVOCommon calls
                ' this, so without the check the same declarations would be added to the set once
                ' per table.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are created before the Try, so the Finally closes them on every
                    ' exit, including the early Return from inside the loop.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1; each schema already
                        ' registered under the same target namespace is then serialized into s2
                        ' for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write, so bytes left from a longer
                            ' earlier candidate cannot pad the length of the next one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, and a schema of a different size is
                            ' skipped without reading any bytes; for example, s1 at 4,200 bytes
                            ' against a 4,180-byte candidate goes straight to the next registered
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is intended: the condition reads one byte
                                ' from each stream per pass and stops at the first unequal pair or
                                ' when s1 reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so type is returned
                                ' at once and xs is left unchanged.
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
                ' Reached when xs holds nothing under the namespace or when no registered schema
                ' matched; the data set schema is added and the same type is returned as in the
                ' matched case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pDynamicLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pDynamicLookUpRow)
            
            ''' <summary>
            ''' Creates a standalone, empty table named "pDynamicLookUp"; BeginInit and EndInit
            ''' bracket InitClass so setup happens as one initialisation pass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pDynamicLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds the typed table from the settings of an existing table, such as one inferred
            ''' while reading XML; table.DataSet must be set, because each of the checks below reads
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its data set, so otherwise the new table keeps inheriting the data set's
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name through ToString; for example "en-US" against
                ' "en-GB" differ, so the table keeps its own culture.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, while columns and rows of
                ' the source table are not copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is restored by binary serialization; InitVars runs only after
            ''' the base constructor has rebuilt the table from info and context.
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
                    ' Gives the same number as Rows.Count; Browsable(false) keeps it out of
                    ' designer property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pDynamicLookUpRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count - 1, and the cast throws
                    ' if a stored row is not a pDynamicLookUpRow, which NewRowFromBuilder prevents
                    ' for rows this table creates.
                    Return CType(Me.Rows(index),pDynamicLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror DataTable's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted and are raised from the overrides below with the row already cast to
            ''' pDynamicLookUpRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pDynamicLookUpRowChanging As pDynamicLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pDynamicLookUpRowChanged As pDynamicLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pDynamicLookUpRowDeleting As pDynamicLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pDynamicLookUpRowDeleted As pDynamicLookUpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpDynamicLookUpRow(ByVal row As pDynamicLookUpRow)
                ' Expects a row made by NewpDynamicLookUpRow; Rows.Add throws for a row that
                ' belongs to another table or is already in this one.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpDynamicLookUpRow() As pDynamicLookUpRow
                Dim rowpDynamicLookUpRow As pDynamicLookUpRow = CType(Me.NewRow,pDynamicLookUpRow)
                ' The value array is empty to match the table's zero columns, so assigning it sets
                ' no field.
                Dim columnValuesArray() As Object = New Object() {}
                rowpDynamicLookUpRow.ItemArray = columnValuesArray
                ' The row is added before it is returned, so the caller gets a row already
                ' attached to the table rather than a detached one.
                Me.Rows.Add(rowpDynamicLookUpRow)
                Return rowpDynamicLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, which is why the cast to
                ' pDynamicLookUpDataTable holds; InitVars then runs on the copy rather than on
                ' this table.
                Dim cln As pDynamicLookUpDataTable = CType(MyBase.Clone,pDynamicLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what makes Clone and other base copies yield a
                ' pDynamicLookUpDataTable instead of a plain DataTable.
                Return New pDynamicLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no columns to cache, yet the serialization constructor
            ''' and Clone still call it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty because there are no columns to create; the default constructor still calls it
            ''' between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpDynamicLookUpRow() As pDynamicLookUpRow
                ' NewRow returns a detached row that is not yet in Rows; pass it to
                ' AddpDynamicLookUpRow to attach it.
                Return CType(Me.NewRow,pDynamicLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base table whenever it makes a row, so each row this table creates
                ' is a pDynamicLookUpRow.
                Return New pDynamicLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use, for example when it builds arrays of
                ' rows for Select.
                Return GetType(pDynamicLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first, so plain RowChanged handlers fire before the typed
                ' event, and the typed event object is built only when a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pDynamicLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pDynamicLookUpRowChanged(Me, New pDynamicLookUpRowChangeEvent(CType(e.Row,pDynamicLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base RowChanging handlers run first, then the typed
                ' Changing event with the cast row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.pDynamicLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pDynamicLookUpRowChanging(Me, New pDynamicLookUpRowChangeEvent(CType(e.Row,pDynamicLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked deleted, so a handler that reads current values
                ' from e.Row gets a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pDynamicLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pDynamicLookUpRowDeleted(Me, New pDynamicLookUpRowChangeEvent(CType(e.Row,pDynamicLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete is applied, with base RowDeleting handlers running
                ' ahead of the typed event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pDynamicLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pDynamicLookUpRowDeleting(Me, New pDynamicLookUpRowChangeEvent(CType(e.Row,pDynamicLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepDynamicLookUpRow(ByVal row As pDynamicLookUpRow)
                ' Rows.Remove takes the row out at once instead of marking it deleted, so no
                ' pending delete is left for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Built the same way as the schema function of
            ''' paaDORDAVIOCurrencyCalsavoLookUpDataTable; only the fixed table type name differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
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
                ' This fixed value is what maps the complex type back to pDynamicLookUpDataTable
                ' when the schema is read.
                attribute2.FixedValue = "pDynamicLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same duplicate check as in paaDORDAVIOCurrencyCalsavoLookUpDataTable: dsSchema is added
                ' only when no schema already in xs under its namespace matches it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' As above, both streams are created before the Try so the Finally closes them
                    ' on the early Return too.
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
                                
                                ' The condition does the work: one byte from each stream per pass,
                                ' ending at the first unequal pair or at the end of s1.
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
                ' Added only when no registered schema under the namespace was taken as a match;
                ' type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSectorKLSECalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSectorKLSECalsavoRow)
            
            ''' <summary>
            ''' Default constructor giving an empty, standalone table not yet attached to any data
            ''' set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before initialisation so the setup inside BeginInit and
                ' EndInit applies to "aaDORDAVIOSectorKLSECalsavo".
                Me.TableName = "aaDORDAVIOSectorKLSECalsavo"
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
                ' InitVars runs only once the base has rebuilt the table from info and context.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    ' The column accessors return fields cached on the table rather than looking
                    ' columns up by name each time, so code using them depends on those fields
                    ' being bound.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Gives the same number as Rows.Count and is hidden from designers by
                    ' Browsable(false).
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSectorKLSECalsavoRow
                Get
                    ' Throws for an index outside 0 to Count - 1; the cast relies on rows being
                    ' created as aaDORDAVIOSectorKLSECalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOSectorKLSECalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, raised with the row already cast to
            ''' aaDORDAVIOSectorKLSECalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSectorKLSECalsavoRowChanging As aaDORDAVIOSectorKLSECalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
