' Defines part of the typed DataSet dsCALSAVOAccounting: the XML schema hook for the
' financial-institution table and the complete typed table for the grouping table, whose five
' required columns are keyed by qRptGrp1ID. The public constructor builds columns and the key
' constraint in InitClass, while the deserialization constructor and Clone instead rebind the
' column fields to existing columns through InitVars. Rows are created through NewRow, which
' routes to NewRowFromBuilder, so rows in the table are of the typed row class. The base table's
' change notifications are relayed as typed events, and each table's GetTypedTableSchema supplies
' its XML schema type and adds the DataSet schema to the caller's set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOFinancialInstCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinancialInstCalsavoRow)
            
            ''' <summary>
            ''' Returns the XML schema type describing this table and, as a side effect, adds the
            ''' whole DataSet schema to the caller's set xs unless a byte-identical copy is already
            ''' there. The returned type only wraps wildcards and identifying attributes; the real
            ''' column definitions live in the DataSet schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is made only to read its Namespace and its schema; it
                ' holds no rows and shares nothing with any live DataSet.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' so an inline schema may precede the data; Lax means such elements are validated
                ' only when a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard is for the DataSet diffgram namespace; with MinOccurs 1 and
                ' the default MaxOccurs of 1, exactly one diffgram element is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes let a schema reader tie the type back to this DataSet's
                ' namespace and, through tableTypeName, to this table class by name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinancialInstCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable form of the full DataSet schema; its TargetNamespace decides
                ' whether the set may already hold a copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when the set already has schemas for that
                ' namespace; otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and holds the reference bytes; each candidate is
                        ' serialized into s2, so a match means identical serialized text, not
                        ' merely the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 drops bytes left by the previous, possibly longer
                            ' candidate, which would otherwise skew the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing
                                ' byte; for two 500-byte schemas that differ near byte 37,
                                ' s1.Position ends far short of 500 and this candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a scan that reaches the end of s1 means every byte matched;
                                ' the type is then returned without adding the schema again, so
                                ' the set never gets a second identical copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return above and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte; a
                ' different schema already in the same namespace stays and this one is added
                ' alongside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFinGrouping1CalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGrouping1CalsavoRow)
            
            ''' <summary>
            ''' Column fields are cached references set by InitClass or InitVars; the column
            ''' properties return them, so they must be rebound whenever this table's columns are
            ''' rebuilt.
            ''' </summary>
            Private columnqRptGrp1ID As Global.System.Data.DataColumn
            
            Private columnRptGrp1Desc As Global.System.Data.DataColumn
            
            Private columnRptGrp1OthDesc As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a standalone table with its fixed name and full schema; BeginInit and EndInit
            ''' bracket InitClass so the columns and constraint are set up as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOFinGrouping1Calsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows; each
            ''' setting is copied only when it differs from the owning DataSet's, so matching values
            ''' stay inherited. The source table must belong to a DataSet, because table.DataSet is
            ''' read directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name via ToString, so two CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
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
            ''' Deserialization path: the base restores columns and rows from info, then InitVars
            ''' points the column fields at those restored columns; without it every column property
            ''' would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column properties return the fields cached for this instance, so they refer to this
            ''' table's own columns even after Clone or deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp1Desc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1OthDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp1OthDesc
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
                    ' Counts every entry in Rows, which includes rows marked Deleted that have not
                    ' yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping1CalsavoRow
                Get
                    ' Index is a zero-based position in Rows, which still includes rows marked
                    ' Deleted; an index outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping1CalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events; the On overrides below raise them after the base events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowChanging As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowChanged As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleting As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleted As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
                ' The row must come from this table's NewRow and not already belong to a table;
                ' adding enforces the key and the non-null rules, so a duplicate qRptGrp1ID or a
                ' missing required value throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal qRptGrp1ID As String, ByVal RptGrp1Desc As String, ByVal RptGrp1OthDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping1CalsavoRow
                Dim rowaaDORDAVIOFinGrouping1CalsavoRow As aaDORDAVIOFinGrouping1CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
                ' Values are listed in the column order set by InitClass; KeyInDate is a Date and
                ' the rest are strings under the column MaxLength limits, so for example an
                ' 11-character qRptGrp1ID exceeds the limit of 10 and is rejected.
                Dim columnValuesArray() As Object = New Object() {qRptGrp1ID, RptGrp1Desc, RptGrp1OthDesc, KeyInDate, KeyInBy}
                rowaaDORDAVIOFinGrouping1CalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key: calling this twice with qRptGrp1ID "G1" throws
                ' on the second call, and that second row is not kept.
                Me.Rows.Add(rowaaDORDAVIOFinGrouping1CalsavoRow)
                Return rowaaDORDAVIOFinGrouping1CalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptGrp1ID(ByVal qRptGrp1ID As String) As aaDORDAVIOFinGrouping1CalsavoRow
                ' Searches the primary key set by the constraint in InitClass and returns Nothing
                ' when no row has that ID. Matching follows the table's CaseSensitive setting, so
                ' "g1" finds the row keyed "G1" when it is False.
                Return CType(Me.Rows.Find(New Object() {qRptGrp1ID}),aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema without rows into an instance made by
                ' CreateInstance, so the cast holds; InitVars then binds the column fields to the
                ' clone's own columns by name.
                Dim cln As aaDORDAVIOFinGrouping1CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping1CalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy build their result through this override, which is what
                ' makes them return this typed table rather than a plain DataTable.
                Return New aaDORDAVIOFinGrouping1CalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name, so it only works once the columns already exist; a
                ' name missing from the collection leaves its field Nothing.
                Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
                Me.columnRptGrp1Desc = MyBase.Columns("RptGrp1Desc")
                Me.columnRptGrp1OthDesc = MyBase.Columns("RptGrp1OthDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here is the order of ItemArray values in
                ' AddaaDORDAVIOFinGrouping1CalsavoRow. Reordering them would store values in the wrong
                ' columns.
                Me.columnqRptGrp1ID = New Global.System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnRptGrp1Desc = New Global.System.Data.DataColumn("RptGrp1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1Desc)
                Me.columnRptGrp1OthDesc = New Global.System.Data.DataColumn("RptGrp1OthDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1OthDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqRptGrp1ID relies on; it also rejects duplicate IDs when rows are added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptGrp1ID}, true))
                ' Every column is non-nullable and none has a default value, so a row needs all
                ' five values before it can be added.
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.Unique = true
                ' String length limits are 10 for the ID, 150 for each description and 20 for
                ' KeyInBy; longer values are rejected when assigned, and KeyInDate, being a Date,
                ' has no limit.
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnRptGrp1Desc.AllowDBNull = false
                Me.columnRptGrp1Desc.MaxLength = 150
                Me.columnRptGrp1OthDesc.AllowDBNull = false
                Me.columnRptGrp1OthDesc.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFinGrouping1CalsavoRow() As aaDORDAVIOFinGrouping1CalsavoRow
                ' Returns a detached row with no values set; it joins the table only through an
                ' Add call, and only after every required column has been filled.
                Return CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow and every row the table creates an aaDORDAVIOFinGrouping1CalsavoRow. The casts
            ''' in Item, the add methods and the event handlers rely on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOFinGrouping1CalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event fires first for untyped subscribers; the typed event follows only
                ' when it has handlers, so no event argument object is built otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same relay as OnRowChanged, but for the notification the base raises before the
                ' change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Relays the notification raised after a row has been deleted, again only when the
                ' typed event has handlers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Relays the notification raised before a row is deleted, following the same
                ' pattern.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
                ' Rows.Remove deletes and accepts in one step, so the row leaves the table at once
                ' instead of staying as a Deleted row that a later update could send to a
                ' database.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction as the financial-institution table's schema method, differing only
            ''' in the fixed tableTypeName; both add the same DataSet schema to xs, so whichever
            ''' runs second on a set finds the byte match and adds nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' This value must equal the class name so the attribute identifies this table
                ' type.
                attribute2.FixedValue = "aaDORDAVIOFinGrouping1CalsavoDataTable"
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
                ' The schema is added when the set held nothing for its namespace or no candidate
                ' matched byte for byte, so repeated calls against one set add it only once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
