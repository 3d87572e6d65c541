' Defines two strongly typed tables nested in the DsProGenBo DataSet, each with one Decimal column
' and one String column, plus typed add, remove, lookup and row-event members. New rows come from
' NewRow, which the NewRowFromBuilder and GetRowType overrides turn into the typed row classes.
' The add overloads then fill them by position through ItemArray, in the column order InitClass
' creates. InitClass builds the columns for a fresh table, and InitVars re-reads the column fields
' by name after Clone or deserialization, so both must use the same column names.
' GetTypedTableSchema adds the DataSet's schema to a caller's XmlSchemaSet unless a copy that
' compares equal is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetMVFCByAssetClassDataTable
            Inherits TypedTableBase(Of pGetMVFCByAssetClassRow)
            
            ''' <summary>
            ''' Typed counterparts of DataTable.RowDeleting and RowDeleted, raised from the
            ''' OnRowDeleting and OnRowDeleted overrides below with the row already cast to
            ''' pGetMVFCByAssetClassRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleting As pGetMVFCByAssetClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetMVFCByAssetClassRowDeleted As pGetMVFCByAssetClassRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, normally one from NewpGetMVFCByAssetClassRow,
            ''' because Rows.Add expects a row created by this table's NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step and returns it, so the caller can keep a reference
            ''' to the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetMVFCByAssetClassRow(ByVal TotMV As Decimal, ByVal qAssetClass As String) As pGetMVFCByAssetClassRow
                Dim row2 As pGetMVFCByAssetClassRow = CType(Me.NewRow,pGetMVFCByAssetClassRow)
                ' ItemArray is positional, so the order here must match the order in which
                ' InitClass adds the columns: TotMV first, then qAssetClass. Swapping the two
                ' would try to store the string in the Decimal column.
                Dim columnValuesArray() As Object = New Object() {TotMV, qAssetClass}
                row2.ItemArray = columnValuesArray
                Me.Rows.Add(row2)
                Return row2
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone makes its new table through CreateInstance, so the cast to the
                ' derived type holds.
                Dim cln As pGetMVFCByAssetClassDataTable = CType(MyBase.Clone,pGetMVFCByAssetClassDataTable)
                ' Points the column fields at the clone's own Columns collection. Without this
                ' call, TotMVColumn and qAssetClassColumn on the clone would not return the
                ' clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by DataTable when it needs a fresh instance of the same type, for example
                ' from Clone, so clones stay typed.
                Return New pGetMVFCByAssetClassDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the columns up by name, so the names must match those used in InitClass. A
                ' missing name leaves the field as Nothing instead of throwing.
                Me.columnTotMV = MyBase.Columns("TotMV")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the columns as XML elements in the fixed order that ItemArray in the add
                ' overload depends on.
                Me.columnTotMV = New DataColumn("TotMV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMV)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                ' With ReadOnly set, DataColumn rejects edits to TotMV on an existing row, so the
                ' value is expected to be set only when the row is filled.
                Me.columnTotMV.ReadOnly = true
                ' A qAssetClass value longer than 10 characters is rejected when it is assigned.
                ' For example, an 11-character string fails, while 10 characters are accepted.
                Me.columnqAssetClass.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetMVFCByAssetClassRow() As pGetMVFCByAssetClassRow
                ' The cast works because NewRowFromBuilder below makes NewRow return the typed
                ' row. The new row is detached until it is passed to AddpGetMVFCByAssetClassRow.
                Return CType(Me.NewRow,pGetMVFCByAssetClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this from NewRow and when loading rows, which is how every row
                ' in this table becomes a pGetMVFCByAssetClassRow.
                Return New pGetMVFCByAssetClassRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells DataTable which row type to use for the arrays and enumeration it builds
                ' internally.
                Return GetType(pGetMVFCByAssetClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Runs the base handler first so the standard RowChanged event fires before the
                ' typed event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when someone has subscribed, which avoids
                ' allocating the event-args object otherwise. The same pattern repeats in the
                ' three overrides below.
                If (Not (Me.pGetMVFCByAssetClassRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanged(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetMVFCByAssetClassRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowChanging(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleted(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The Deleting notification fires before the row is marked deleted, so handlers
                ' can still read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetMVFCByAssetClassRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetMVFCByAssetClassRowDeleting(Me, New pGetMVFCByAssetClassRowChangeEvent(CType(e.Row,pGetMVFCByAssetClassRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetMVFCByAssetClassRow(ByVal row As pGetMVFCByAssetClassRow)
                ' Rows.Remove detaches the row at once rather than marking it deleted, so no
                ' pending change is left for an adapter to apply.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider hook for XML serialization. It describes the table
            ''' as any XML Schema content followed by one diffgram element, and makes sure the
            ''' DataSet schema is in the set passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the serializable schema
                ' used below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema element
                ' optional and unbounded. Lax processing validates it only when a matching schema
                ' is known.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's namespace, and the attribute
                ' below to this table's class name, so a reader can tell which typed table the XML
                ' belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetMVFCByAssetClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is added to xs at the end only when no equal schema with the same
                ' target namespace is already present.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When nothing is registered under the target namespace, the comparison is skipped
                ' and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the candidate once into s1, and each existing schema into s2,
                        ' so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each schema so that bytes from an earlier candidate
                            ' are not compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte scan. For
                            ' example, a 500-byte s1 is never scanned against a 498-byte s2.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per test and stops at the first
                                ' mismatch. With 500 bytes and a difference at index 37, both
                                ' reads advance Position to 38 and the loop ends there.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match is accepted only when the scan reaches the end of s1. In
                                ' the example above, Position 38 is not 500, so the next schema is
                                ' tried.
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
                ' Reached when no existing schema compared equal, so the DataSet schema is
                ' registered for the serializer.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
            
            ''' <summary>
            ''' Set by InitClass or InitVars and exposed through CummAmountColumn and qCPCodeColumn.
            ''' </summary>
            Private columnCummAmount As DataColumn
            
            Private columnqCPCode As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, and BeginInit and EndInit wrap the
                ' column setup so it is applied as one initialization.
                Me.TableName = "pLorvoVexPositionTrnFundBrokerExp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used to create a typed table from an existing DataTable. It copies table-level
            ''' settings but adds no columns itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so an unchanged setting keeps following the DataSet. This reads
                ' table.DataSet, so the source table is expected to belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparison because they are not
                ' taken from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the column fields to them. InitClass is not run here, so the columns
                ' are not added twice.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummAmountColumn() As DataColumn
                Get
                    Return Me.columnCummAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The number of rows in Rows, including rows marked deleted but not yet
                    ' accepted. Browsable(false) hides it from property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    ' Typed indexer over Rows. An index outside 0 to Count minus 1 throws, as it
                    ' does for Rows itself.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnFundBrokerExpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's row events, carrying a
            ''' pLorvoVexPositionTrnFundBrokerExpRow instead of a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanging As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowChanged As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleting As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnFundBrokerExpRowDeleted As pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnFundBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnFundBrokerExpRow
                Dim rowpLorvoVexPositionTrnFundBrokerExpRow As pLorvoVexPositionTrnFundBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
                ' ItemArray is positional: CummAmount, then qCPCode, matching InitClass. Because
                ' qCPCode does not allow DBNull, passing Nothing for it fails when the row is
                ' added instead of adding a row with an empty code.
                Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
                rowpLorvoVexPositionTrnFundBrokerExpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnFundBrokerExpRow)
                Return rowpLorvoVexPositionTrnFundBrokerExpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Same pattern as the other Clone: the base creates the copy through
                ' CreateInstance, and InitVars then rebinds the column fields to the copy's
                ' columns.
                Dim cln As pLorvoVexPositionTrnFundBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnFundBrokerExpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionTrnFundBrokerExpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Name lookups must match the names in InitClass exactly, or the column properties
                ' return Nothing.
                Me.columnCummAmount = MyBase.Columns("CummAmount")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCummAmount = New DataColumn("CummAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummAmount)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' CummAmount is read-only for edits to an existing row, in the same way as TotMV
                ' in the other table.
                Me.columnCummAmount.ReadOnly = true
                ' qCPCode is required. A row whose code is null or DBNull is rejected when it is
                ' added or when an edit is committed.
                Me.columnqCPCode.AllowDBNull = false
                ' Codes can be at most 20 characters. For example, a 21-character code is rejected
                ' when assigned, while 20 characters pass.
                Me.columnqCPCode.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnFundBrokerExpRow() As pLorvoVexPositionTrnFundBrokerExpRow
                ' Returns a detached typed row that the caller fills and then passes to
                ' AddpLorvoVexPositionTrnFundBrokerExpRow. The cast depends on this table
                ' overriding NewRowFromBuilder to create its typed row.
                Return CType(Me.NewRow,pLorvoVexPositionTrnFundBrokerExpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
