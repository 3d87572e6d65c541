' Defines typed ADO.NET tables inside the DsProCshFo dataset: a fund table whose rows are keyed
' uniquely by S_Name and hold text fields plus a Double Price, and a component table holding
' per-fund figures. Adding, finding and removing rows all go through the base Rows collection, and
' each base row notification is passed on as a typed event after the base handling runs. The
' private column fields are filled in one of two ways: by InitClass when a table is built fresh,
' or by InitVars after a clone or deserialization, when the columns already exist but the fields
' are still unset. GetTypedTableSchema supplies the XML schema used for serialization and adds the
' dataset schema to the caller's set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class CashPoolFundDataTable
            Inherits TypedTableBase(Of CashPoolFundRow)
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow overrides below
            ''' with the row cast to CashPoolFundRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowChanged As CashPoolFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowDeleting As CashPoolFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowDeleted As CashPoolFundRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example through
            ''' NewCashPoolFundRow. Rows.Add rejects a row that already belongs to a table, and it
            ''' also applies the not-null, length and unique rules from InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddCashPoolFundRow(ByVal row As CashPoolFundRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddCashPoolFundRow(ByVal qFundCode As String, ByVal FundName As String, ByVal FundDesc As String, ByVal FundCurrency As String, ByVal PricingCurrency As String, ByVal Price As Double, ByVal GroupDesc As String, ByVal S_Name As String) As CashPoolFundRow
                ' NewRow goes through NewRowFromBuilder, so the cast to CashPoolFundRow always
                ' succeeds.
                Dim rowCashPoolFundRow As CashPoolFundRow = CType(Me.NewRow,CashPoolFundRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundDesc, FundCurrency, PricingCurrency, Price, GroupDesc, S_Name}
                rowCashPoolFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowCashPoolFundRow)
                Return rowCashPoolFundRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByS_Name(ByVal S_Name As String) As CashPoolFundRow
                ' Rows.Find searches the primary key, which InitClass sets to S_Name through the
                ' unique constraint. It returns Nothing when no row matches, and matching follows
                ' the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {S_Name}),CashPoolFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the column
                ' schema, but the copy's column fields are still unset. InitVars binds them to the
                ' copied columns by name.
                Dim cln As CashPoolFundDataTable = CType(MyBase.Clone,CashPoolFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this from Clone and similar methods, so copies keep the
                ' typed class rather than becoming plain DataTables.
                Return New CashPoolFundDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnGroupDesc = MyBase.Columns("GroupDesc")
                Me.columnS_Name = MyBase.Columns("S_Name")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding the columns in this order fixes their positions, which is the ItemArray
                ' order used by AddCashPoolFundRow.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundDesc = New DataColumn("FundDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnPricingCurrency = New DataColumn("PricingCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPricingCurrency)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnGroupDesc = New DataColumn("GroupDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupDesc)
                Me.columnS_Name = New DataColumn("S_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnS_Name)
                ' The final True makes S_Name the table's primary key, which is what lets
                ' FindByS_Name use Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnS_Name}, true))
                ' With AllowDBNull False, a row whose column is still DBNull is rejected when it
                ' is added or ended. Price is the one column not set this way, so it may stay
                ' null.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength is checked when a string is assigned: a four-character value in
                ' FundCurrency, whose limit is 3, throws instead of being cut short.
                Me.columnqFundCode.MaxLength = 4000
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnFundDesc.AllowDBNull = false
                Me.columnFundDesc.MaxLength = 350
                Me.columnFundCurrency.AllowDBNull = false
                Me.columnFundCurrency.MaxLength = 3
                Me.columnPricingCurrency.AllowDBNull = false
                Me.columnPricingCurrency.MaxLength = 3
                Me.columnGroupDesc.AllowDBNull = false
                Me.columnGroupDesc.MaxLength = 100
                Me.columnS_Name.AllowDBNull = false
                ' Repeats the uniqueness already given by Constraint1; a second row with an equal
                ' S_Name raises a ConstraintException.
                Me.columnS_Name.Unique = true
                Me.columnS_Name.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewCashPoolFundRow() As CashPoolFundRow
                ' The row returned is detached: it has the table's columns but stays out of Rows
                ' until it is passed to AddCashPoolFundRow.
                Return CType(Me.NewRow,CashPoolFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this override, so every row this table creates is a
                ' CashPoolFundRow.
                Return New CashPoolFundRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to expect when it builds rows, for example
                ' while loading data.
                Return GetType(CashPoolFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed ones. The guard reads the event's hidden backing delegate and skips
                ' building event arguments when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.CashPoolFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowChanged(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is accepted. An exception thrown by a subscriber here
                ' stops the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.CashPoolFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowChanging(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs, the row is marked Deleted, so handlers that read its
                ' current values get a DeletedRowInaccessibleException; only original values can
                ' be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.CashPoolFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowDeleted(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row is still readable, which is the last point to inspect its
                ' values before deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.CashPoolFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowDeleting(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveCashPoolFundRow(ByVal row As CashPoolFundRow)
                ' Rows.Remove takes the row out at once rather than marking it Deleted, so no
                ' pending delete is left for a later update to send to a database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a content model of two wildcard elements: any number of XML Schema
                ' elements, then at least one diffgram element, both processed laxly. Two fixed
                ' attributes record the dataset namespace and the table type name for the reader.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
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
                attribute2.FixedValue = "CashPoolFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema goes into xs only if xs has no byte-identical schema under
                ' the same target namespace; this keeps repeated calls from adding duplicates.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each schema already registered under the namespace is written to s2 and
                        ' compared with the dataset schema written to s1.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused across iterations, so it is emptied before each write;
                            ' otherwise earlier bytes would spoil the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rules out most differing schemas without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first mismatch. For two 1200-byte
                                ' streams differing at index 40, both bytes at index 40 are read
                                ' and the loop exits with s1.Position at 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches Length only when every byte matched, so an
                                ' identical schema is already present and the method returns
                                ' without adding it.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenCashPoolFundComponentDataTable
            Inherits TypedTableBase(Of sp_GenCashPoolFundComponentRow)
            
            ''' <summary>
            ''' These fields are set either by InitClass or by InitVars, and stay Nothing until one
            ''' of them runs.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnqCurrency As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnGLBankBalance As DataColumn
            
            Private columnInflow As DataColumn
            
            Private columnOutflow As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name identifies the table within the dataset and in its XML. BeginInit
                ' and EndInit bracket the column setup in InitClass.
                Me.TableName = "sp_GenCashPoolFundComponent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Only settings that differ from the source table's dataset are copied, so the
                ' others keep following the dataset that receives this table. The source must
                ' belong to a DataSet, because its DataSet is read. No columns are added and no
                ' fields are bound here.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the fields to them, so InitClass must not run here.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' These properties give callers the bound DataColumn objects, for use in
                    ' expressions, sorting or direct indexing of rows.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyColumn() As DataColumn
                Get
                    Return Me.columnqCurrency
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable False hides this property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted but not yet accepted, so it can
                    ' exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashPoolFundComponentRow
                Get
                    ' The cast always holds for rows this table creates. An index outside zero to
                    ' Count minus one throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_GenCashPoolFundComponentRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed forms of the base row events, using this table's own event handler type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowChanging As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowChanged As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowDeleting As sp_GenCashPoolFundComponentRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
