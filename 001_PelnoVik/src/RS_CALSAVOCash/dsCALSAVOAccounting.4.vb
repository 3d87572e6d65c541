' Defines two typed DataTable classes nested in the dsCALSAVOAccounting dataset. The first holds
' three required string columns keyed on qBankAccNo; the second declares no columns at all. In
' each table, InitClass creates the columns and constraint, while InitVars only looks existing
' columns up by name to rebind the column fields after cloning or deserialization. Row events from
' the base DataTable are re-raised as typed events once the base handler has run.
' GetTypedTableSchema hands XML serialization a schema type and registers the dataset's schema in
' the caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handler has run, with the row already cast
            ''' to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' The row must come from this table's
                ' NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow; a row that belongs to another
                ' table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                ' The cast cannot fail, because NewRow builds its rows through NewRowFromBuilder,
                ' which always produces this row type.
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, qCPCode, PaymentEntity}
                rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                ' Rows.Find searches on the primary key set by Constraint1 in InitClass. It
                ' returns Nothing when no row matches. For example, if the table holds a row whose
                ' qBankAccNo is "A1", then "A1" returns that row and "B2" returns Nothing.
                ' Matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance, so
                ' the cast holds. The clone's column fields are still empty at that point, and
                ' InitVars has to rebind them or typed column access on the clone would see
                ' Nothing.
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a new empty table of the same type,
                ' as Clone does, so copies keep the typed class.
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups go by column name, and the DataColumnCollection indexer returns
                ' Nothing for a name it does not hold. Any rename in InitClass must therefore be
                ' repeated here, or the field silently ends up Nothing after Clone or
                ' deserialization.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets the column indexes that the ItemArray in
                ' the three-value Add overload depends on.
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                ' The final True makes this unique constraint the table's primary key on
                ' qBankAccNo, which FindByqBankAccNo needs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' MaxLength applies to these string columns; assigning a longer value raises an
                ' exception instead of truncating it.
                Me.columnqBankAccNo.MaxLength = 20
                ' AllowDBNull false on all three columns means a row with any of them left null
                ' cannot be added to the table.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                ' The returned row is detached: it belongs to this table's schema but stays
                ' outside Rows until one of the Add overloads attaches it.
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this factory, so every row the table creates is the typed
                ' row class that the casts elsewhere expect.
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds arrays of rows, for
                ' example in Select results.
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first and the change is already applied by then. The
                ' Nothing check skips creating the typed event arguments when no handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied. An exception thrown by a handler propagates
                ' out to the code that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, fired after a row has been marked Deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanging, fired before a deletion takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' Unlike DataRow.Delete, Rows.Remove takes the row out of the collection entirely
                ' instead of keeping it as a Deleted row, so no pending deletion is left behind.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned to XML serialization is a sequence of two wildcard
                ' elements plus two attributes with fixed values naming the dataset namespace and
                ' this table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue makes the first wildcard
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard is required; MaxOccurs stays at its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Pins the schema to the namespace of a fresh dsCALSAVOAccounting, so it tracks
                ' whatever namespace the dataset declares.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed tableTypeName lets a reader of the schema tell which typed table class
                ' the element maps to.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema is the one that gets registered with the caller's set,
                ' keyed by its target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Without a schema for this namespace in the set, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate in the
                        ' set is compared against those bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before every write stops bytes left over from a longer
                            ' earlier candidate from mixing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips candidates cheaply. A 1200-byte s1
                            ' against a 1180-byte candidate never reaches the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until the first unequal byte or the
                                ' end of s1. If bytes differ at index 37, both reads advance the
                                ' position to 38, the loop exits, and the candidate is passed
                                ' over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1, the type is returned at
                                ' once and the dataset schema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every way out, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison. The
                ' schema is added, and the same complex type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the schema setup runs as one
                ' initialization. Since InitClass is empty, the new table has only its name and no
                ' columns.
                MyBase.New
                Me.TableName = "paaDORDAVIOPaymentModeCalsavoLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies the source table's naming and settings but none of its rows or columns.
                ' table.DataSet is read directly, so the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet. Otherwise they stay unset here and keep following
                ' whatever DataSet the new table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings instead of by object
                ' reference.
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
                ' The base constructor restores the serialized table, and InitVars then rebinds
                ' column fields; this table has none to rebind.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Get
                    ' An index outside 0 to Count minus 1 makes the Rows indexer throw
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),paaDORDAVIOPaymentModeCalsavoLookUpRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanging As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanged As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                ' Builds and attaches a row that carries no values, because the table defines no
                ' columns.
                Dim rowpaaDORDAVIOPaymentModeCalsavoLookUpRow As paaDORDAVIOPaymentModeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
                ' A zero-length array (upper bound -1) matches the zero columns, so assigning it
                ' to ItemArray changes nothing. With no key or constraint, repeated calls each add
                ' a separate empty row.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIOPaymentModeCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOPaymentModeCalsavoLookUpRow)
                Return rowpaaDORDAVIOPaymentModeCalsavoLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Same Clone pattern as the first table. InitVars is called even though it is
                ' empty, so columns added later would be rebound on clones.
                Dim cln As paaDORDAVIOPaymentModeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because there are no column fields. Any column added to InitClass needs a
            ''' matching name lookup here, or Clone and deserialization leave its field unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Creates no columns and no constraints, so rows in this table hold no data and Find
            ''' is unavailable for lack of a primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                ' The returned row is detached until it is passed to
                ' AddpaaDORDAVIOPaymentModeCalsavoLookUpRow.
                Return CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Used by the base NewRow, so every row created here is the typed row class that
                ' the casts in this table rely on.
                Return New paaDORDAVIOPaymentModeCalsavoLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table for building arrays of rows.
                Return GetType(paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
