' Defines part of the typed DataSet DsProGenBo: the remaining members of the spUpdateMstByEventID
' table class and a second table class whose rows hold a non-null string qFundCode (at most 15
' characters) and a non-null decimal NAV. In both classes, rows are created through NewRow, which
' calls back into NewRowFromBuilder, so every row is of the typed row class; the four event
' overrides depend on that when they cast e.Row. In the second class, InitClass creates the
' columns during construction, and InitVars rebinds the column fields by name after cloning or
' deserialization. GetTypedTableSchema describes the table for XML serialization and registers the
' DataSet schema in the caller's schema set only if an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spUpdateMstByEventIDDataTable
        Inherits TypedTableBase(Of spUpdateMstByEventIDRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
            ' NewRow calls NewRowFromBuilder below, so this cast always succeeds; the row is
            ' detached until it is added to Rows.
            Return CType(Me.NewRow,spUpdateMstByEventIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every row it builds, both from NewRow and from loaded
            ' data, which makes the casts in the event overrides below valid.
            Return New spUpdateMstByEventIDRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spUpdateMstByEventIDRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so handlers of the untyped RowChanged event see the
            ' change before the typed event. The typed event is raised only when at least one
            ' handler is attached, and it passes e.Row cast to the typed row together with
            ' e.Action.
            MyBase.OnRowChanged(e)
            If (Not (Me.spUpdateMstByEventIDRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowChanged(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the phase before a change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdateMstByEventIDRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowChanging(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the removal or deletion has taken effect, so e.Row may no longer expose
            ' current values to handlers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdateMstByEventIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowDeleted(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdateMstByEventIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowDeleting(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
            ' Rows.Remove takes the row out of the collection at once instead of keeping it as a
            ' pending deletion as DataRow.Delete would, and it still raises the deleting and
            ' deleted events above.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The returned complex type describes the table's XML as a sequence of two wildcards
            ' plus two fixed attributes. The DataSet instance is created only to read its
            ' namespace and its full schema.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, so an
            ' inline schema may appear or be left out.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' Second wildcard: at least one element from the diffgram namespace, where the table's
            ' rows travel. Lax processing validates only the elements whose declarations the
            ' schema set knows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            ' These fixed attributes let a reader recover the DataSet namespace and the table
            ' class name from the schema alone.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdateMstByEventIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is what gets registered in xs; the comparison below keeps a
            ' byte-identical copy from being added a second time.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once. Each candidate schema with the
                    ' same target namespace is written into s2, which is truncated first so that
                    ' bytes from the previous candidate do not remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only serializations of equal length can match. The byte loop then stops
                        ' at the first difference: with both streams 10 bytes long and a mismatch
                        ' at the fourth byte, s1 ends at position 4, the check below fails, and
                        ' the next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reached its end, so every byte matched; the schema is already in
                            ' xs, and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return and on exceptions alike, so both streams are closed
                    ' on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of them is byte-identical;
            ' in the second case the new schema is added alongside the existing ones for the same
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
        Inherits TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)
        
        ''' <summary>
        ''' The column fields back the typed column properties and accessors. InitClass creates them
        ''' and InitVars rebinds them by name, so renaming a column means changing both methods.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnNAV As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns exist, and BeginInit/EndInit bracket the
            ' column setup in InitClass as one initialization block.
            Me.TableName = "pLorvoVexNavTwrrHst_BloombergAIM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table, so table must belong to a
            ' DataSet because its DataSet is read. CaseSensitive, Locale (compared by culture
            ' name) and Namespace are copied only where they differ from the DataSet's, so values
            ' the table shares with the DataSet stay inherited. No columns are added here, and the
            ' column fields stay Nothing until InitVars runs.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized state. InitClass does
            ' not run on this path, so InitVars is what points the column fields at those columns.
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
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHst_BloombergAIMRow
            Get
                ' Indexes Rows in its current order; an index outside 0 to Count-1 throws.
                Return CType(Me.Rows(index),pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On... overrides below only
        ''' when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanging As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanged As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleting As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleted As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
            ' The row must come from this table's NewRow and must not already belong to a table.
            ' The not-null rules apply here, so a fresh row whose qFundCode or NAV was never set
            ' is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal qFundCode As String, ByVal NAV As Decimal) As pLorvoVexNavTwrrHst_BloombergAIMRow
            ' The row is built detached, filled through ItemArray, and then added. Values are
            ' placed by position, so the array must follow the column order from InitClass:
            ' qFundCode, then NAV. For example, ("F01", 12.5D) gives qFundCode "F01" and NAV 12.5.
            Dim rowpLorvoVexNavTwrrHst_BloombergAIMRow As pLorvoVexNavTwrrHst_BloombergAIMRow = CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, NAV}
            rowpLorvoVexNavTwrrHst_BloombergAIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexNavTwrrHst_BloombergAIMRow)
            Return rowpLorvoVexNavTwrrHst_BloombergAIMRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The clone's structure comes from the base Clone through CreateInstance. InitVars
            ' then binds the clone's column fields to the clone's own columns, found by name.
            Dim cln As pLorvoVexNavTwrrHst_BloombergAIMDataTable = CType(MyBase.Clone,pLorvoVexNavTwrrHst_BloombergAIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Makes the base Clone and Copy produce this typed class instead of a plain DataTable;
            ' the public constructor it calls runs InitClass.
            Return New pLorvoVexNavTwrrHst_BloombergAIMDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup on Columns returns Nothing when the column is absent, and then the
            ' field stays Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnNAV = MyBase.Columns("NAV")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here is the order the value array in
            ' AddpLorvoVexNavTwrrHst_BloombergAIMRow relies on. MappingType.Element writes each
            ' column as a child element in XML.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            ' Both columns reject DBNull, and a qFundCode value longer than 15 characters is
            ' rejected when it is set.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnNAV.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexNavTwrrHst_BloombergAIMRow() As pLorvoVexNavTwrrHst_BloombergAIMRow
            ' The row returned here is detached and is not part of Rows until it is passed to
            ' AddpLorvoVexNavTwrrHst_BloombergAIMRow.
            Return CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table builds, whether new or loaded, goes through here, so e.Row
            ' casts in the event overrides hold.
            Return New pLorvoVexNavTwrrHst_BloombergAIMRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds.
            Return GetType(pLorvoVexNavTwrrHst_BloombergAIMRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base RowChanged handlers run first; the typed event follows, and only when a handler
            ' is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanged(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Mirrors OnRowChanged for the phase before a change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanging(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised once the row is already removed or deleted, so handlers should not rely on
            ' its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleted(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleting(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
            ' Removes the row from Rows immediately rather than leaving it as a pending deletion,
            ' and it raises the deleting and deleted events.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
