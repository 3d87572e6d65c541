' Builds XML schema information for a typed table and defines the typed table that holds agent
' override history rows, on top of the standard ADO.NET DataSet and DataTable classes.
' GetTypedTableSchema describes a table as a wrapper around a dataset schema and registers that
' schema in the caller's XmlSchemaSet once. v_AgentOverrideHistoryDataTable keeps one field per
' column. A new table creates its 17 columns and key in InitClass; a deserialized or cloned table
' rebinds the fields to existing columns in InitVars. Typed add, find, indexer and factory members
' then work through those fields and the base row collection.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class v_AgentAccountHstDataTable
            Inherits TypedTableBase(Of v_AgentAccountHstRow)
            
            ''' <summary>
            ''' Returns a complex type made of a sequence of any number of XSD elements followed by
            ''' a required diffgram element, plus two fixed attributes naming the dataset namespace
            ''' and this table type. Before returning, it adds the dataset's own schema to xs,
            ''' unless xs already holds a schema for that namespace whose serialized bytes pass the
            ''' comparison below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created here only to read its Namespace and its
                ' serializable schema; nothing is stored in it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded maxOccurs is expressed on an XmlSchemaAny
                ' particle.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element mandatory; MaxOccurs keeps the particle
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue ties the attribute to the dataset's namespace, so a document that
                ' gives a different value does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_AgentAccountHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is fetched once and reused both for the comparison and for
                ' the final Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is registered yet, the comparison is
                ' skipped and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized a single time into s1; each registered
                        ' candidate is written into s2, which is emptied with SetLength(0) before
                        ' every write so earlier candidates leave no trailing bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter before any byte reads. For example, a
                            ' 500-byte s1 and a 498-byte candidate are skipped without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written and sit at their ends, so they
                                ' are rewound before the byte loop.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams. The loop stops when
                                ' s1 reaches its end or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' without calling xs.Add, so the same namespace schema is not
                                ' registered twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. The same type
                ' object is returned in both paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_AgentOverrideHistoryDataTable
            Inherits TypedTableBase(Of v_AgentOverrideHistoryRow)
            
            ''' <summary>
            ''' These column fields are filled either by InitClass, for a freshly built table, or by
            ''' InitVars, for a table whose columns already exist. They stay Nothing until one of
            ''' those runs, and the column properties and typed row members read them.
            ''' </summary>
            Private columnCloseDate As DataColumn
            
            Private columnqAgentcode As DataColumn
            
            Private columnqSubAgentcode As DataColumn
            
            Private columnqCommAssetClass As DataColumn
            
            Private columnCurrency As DataColumn
            
            Private columnCovenantCode As DataColumn
            
            Private columnCovenantLevel As DataColumn
            
            Private columnSubAgentSales As DataColumn
            
            Private columnTotalSalesComm As DataColumn
            
            Private columnTotalSalesCommTax As DataColumn
            
            Private columnSubAgentSalesComm As DataColumn
            
            Private columnSubAgentSalesCommTax As DataColumn
            
            Private columnOverrideRate As DataColumn
            
            Private columnOverrideComm As DataColumn
            
            Private columnOverrideCommTax As DataColumn
            
            Private columnAccountCAT As DataColumn
            
            Private columnqOverrideID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are built, so the table carries its name
                ' while InitClass adds columns and the key constraint.
                MyBase.New
                Me.TableName = "v_AgentOverrideHistory"
                ' BeginInit and EndInit bracket InitClass so the column and constraint setup
                ' happens as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Otherwise this table keeps inheriting them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString text, so two cultures with the same
                ' name count as equal.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property simply exposes the field bound by InitClass or InitVars, so it
            ''' returns Nothing if neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentcodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentcode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentcodeColumn() As DataColumn
                Get
                    Return Me.columnqSubAgentcode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As DataColumn
                Get
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantLevelColumn() As DataColumn
                Get
                    Return Me.columnCovenantLevel
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSales
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommColumn() As DataColumn
                Get
                    Return Me.columnTotalSalesComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommTaxColumn() As DataColumn
                Get
                    Return Me.columnTotalSalesCommTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommTaxColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSalesCommTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideRateColumn() As DataColumn
                Get
                    Return Me.columnOverrideRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommColumn() As DataColumn
                Get
                    Return Me.columnOverrideComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommTaxColumn() As DataColumn
                Get
                    Return Me.columnOverrideCommTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCATColumn() As DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOverrideIDColumn() As DataColumn
                Get
                    Return Me.columnqOverrideID
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers through Browsable(false). It equals Rows.Count.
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
            ''' The default property lets callers write table(i) and get a typed row. An index
            ''' outside 0 to Count-1 fails inside Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_AgentOverrideHistoryRow
                Get
                    Return CType(Me.Rows(index),v_AgentOverrideHistoryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Row-change events for the four phases, all using the same handler type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentOverrideHistoryRowChanging As v_AgentOverrideHistoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentOverrideHistoryRowChanged As v_AgentOverrideHistoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentOverrideHistoryRowDeleting As v_AgentOverrideHistoryRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentOverrideHistoryRowDeleted As v_AgentOverrideHistoryRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_AgentOverrideHistoryRow(ByVal row As v_AgentOverrideHistoryRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_AgentOverrideHistoryRow(ByVal CloseDate As Date, ByVal qAgentcode As String, ByVal qSubAgentcode As String, ByVal qCommAssetClass As String, ByVal Currency As String, ByVal CovenantCode As String, ByVal CovenantLevel As Short, ByVal SubAgentSales As Decimal, ByVal TotalSalesComm As Decimal, ByVal TotalSalesCommTax As Decimal, ByVal SubAgentSalesComm As Decimal, ByVal SubAgentSalesCommTax As Decimal, ByVal OverrideRate As Double, ByVal OverrideComm As Decimal, ByVal OverrideCommTax As Decimal, ByVal AccountCAT As String, ByVal qOverrideID As String) As v_AgentOverrideHistoryRow
                Dim rowv_AgentOverrideHistoryRow As v_AgentOverrideHistoryRow = CType(Me.NewRow,v_AgentOverrideHistoryRow)
                ' Boxing the arguments into one array lets a single ItemArray assignment set all
                ' 17 columns at once. Column types, non-null rules and MaxLength limits then apply
                ' to each value.
                Dim columnValuesArray() As Object = New Object() {CloseDate, qAgentcode, qSubAgentcode, qCommAssetClass, Currency, CovenantCode, CovenantLevel, SubAgentSales, TotalSalesComm, TotalSalesCommTax, SubAgentSalesComm, SubAgentSalesCommTax, OverrideRate, OverrideComm, OverrideCommTax, AccountCAT, qOverrideID}
                rowv_AgentOverrideHistoryRow.ItemArray = columnValuesArray
                ' The row is added right away, so a duplicate qOverrideID surfaces here rather
                ' than later.
                Me.Rows.Add(rowv_AgentOverrideHistoryRow)
                Return rowv_AgentOverrideHistoryRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As v_AgentOverrideHistoryRow
                Return CType(Me.Rows.Find(New Object() {qOverrideID}),v_AgentOverrideHistoryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance, so the result can be cast
                ' to this type. InitVars then points the copy's fields at its own columns by name.
                Dim cln As v_AgentOverrideHistoryDataTable = CType(MyBase.Clone,v_AgentOverrideHistoryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base table create an instance of this derived type when it clones or
                ' copies itself, instead of a plain DataTable.
                Return New v_AgentOverrideHistoryDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqAgentcode = MyBase.Columns("qAgentcode")
                Me.columnqSubAgentcode = MyBase.Columns("qSubAgentcode")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnCovenantLevel = MyBase.Columns("CovenantLevel")
                Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
                Me.columnTotalSalesComm = MyBase.Columns("TotalSalesComm")
                Me.columnTotalSalesCommTax = MyBase.Columns("TotalSalesCommTax")
                Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
                Me.columnSubAgentSalesCommTax = MyBase.Columns("SubAgentSalesCommTax")
                Me.columnOverrideRate = MyBase.Columns("OverrideRate")
                Me.columnOverrideComm = MyBase.Columns("OverrideComm")
                Me.columnOverrideCommTax = MyBase.Columns("OverrideCommTax")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnqOverrideID = MyBase.Columns("qOverrideID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqAgentcode = New DataColumn("qAgentcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentcode)
                Me.columnqSubAgentcode = New DataColumn("qSubAgentcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentcode)
                Me.columnqCommAssetClass = New DataColumn("qCommAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnCovenantCode = New DataColumn("CovenantCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                Me.columnCovenantLevel = New DataColumn("CovenantLevel", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantLevel)
                Me.columnSubAgentSales = New DataColumn("SubAgentSales", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSales)
                Me.columnTotalSalesComm = New DataColumn("TotalSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesComm)
                Me.columnTotalSalesCommTax = New DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommTax)
                Me.columnSubAgentSalesComm = New DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesComm)
                Me.columnSubAgentSalesCommTax = New DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
                Me.columnOverrideRate = New DataColumn("OverrideRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideRate)
                Me.columnOverrideComm = New DataColumn("OverrideComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideComm)
                Me.columnOverrideCommTax = New DataColumn("OverrideCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommTax)
                Me.columnAccountCAT = New DataColumn("AccountCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnqOverrideID = New DataColumn("qOverrideID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOverrideID)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqOverrideID requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqOverrideID}, true))
                ' All 17 columns reject DBNull, so every row must supply each value before it can
                ' be added.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqAgentcode.AllowDBNull = false
                Me.columnqAgentcode.MaxLength = 15
                Me.columnqSubAgentcode.AllowDBNull = false
                Me.columnqSubAgentcode.MaxLength = 15
                Me.columnqCommAssetClass.AllowDBNull = false
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnCurrency.AllowDBNull = false
                ' String limits are enforced per column. For example, Currency takes at most 3
                ' characters, while qAgentcode and qSubAgentcode take at most 15.
                Me.columnCurrency.MaxLength = 3
                Me.columnCovenantCode.AllowDBNull = false
                Me.columnCovenantCode.MaxLength = 100
                Me.columnCovenantLevel.AllowDBNull = false
                Me.columnSubAgentSales.AllowDBNull = false
                Me.columnTotalSalesComm.AllowDBNull = false
                Me.columnTotalSalesCommTax.AllowDBNull = false
                Me.columnSubAgentSalesComm.AllowDBNull = false
                Me.columnSubAgentSalesCommTax.AllowDBNull = false
                Me.columnOverrideRate.AllowDBNull = false
                Me.columnOverrideComm.AllowDBNull = false
                Me.columnOverrideCommTax.AllowDBNull = false
                Me.columnAccountCAT.AllowDBNull = false
                Me.columnAccountCAT.MaxLength = 100
                Me.columnqOverrideID.AllowDBNull = false
                Me.columnqOverrideID.Unique = true
                ' qOverrideID is limited to 25 characters and is the only unique column.
                Me.columnqOverrideID.MaxLength = 25
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_AgentOverrideHistoryRow() As v_AgentOverrideHistoryRow
                Return CType(Me.NewRow,v_AgentOverrideHistoryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_AgentOverrideHistoryRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_AgentOverrideHistoryRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
