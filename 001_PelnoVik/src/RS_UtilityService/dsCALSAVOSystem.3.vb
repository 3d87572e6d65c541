' Defines the schema, row handling and XML schema export for two typed tables of a typed DataSet:
' a transaction-code table and an investment-type table. Each table's constructor wraps InitClass
' in BeginInit/EndInit to build the columns, their limits and a primary-key constraint. When
' columns come from elsewhere (Clone or deserialization), InitVars re-binds the cached column
' fields by name. Generic row events are forwarded as typed events carrying the typed row.
' GetTypedTableSchema builds an XML complex type for the table and registers the DataSet's schema
' in the caller's schema set unless a byte-equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOTransactionCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTransactionCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the existing collection instead of creating it; a
            ' name missing from the collection makes the indexer return Nothing, so the matching
            ' field and its column property would also be Nothing.
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnEPFTrnCode = MyBase.Columns("EPFTrnCode")
            Me.columnEPFTrnCodeRev = MyBase.Columns("EPFTrnCodeRev")
            Me.columnRunNoPrefix = MyBase.Columns("RunNoPrefix")
            Me.columnEInvClassification = MyBase.Columns("EInvClassification")
            Me.columnTaxType = MyBase.Columns("TaxType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes each column's position in the
            ' row's ItemArray.
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnEPFTrnCode = New Global.System.Data.DataColumn("EPFTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFTrnCode)
            Me.columnEPFTrnCodeRev = New Global.System.Data.DataColumn("EPFTrnCodeRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFTrnCodeRev)
            Me.columnRunNoPrefix = New Global.System.Data.DataColumn("RunNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunNoPrefix)
            Me.columnEInvClassification = New Global.System.Data.DataColumn("EInvClassification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvClassification)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            ' Passing True makes qTrnCode the table's primary key, which is what Rows.Find
            ' searches; adding a second row with qTrnCode "01" when one already exists fails with
            ' a constraint error.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
            ' Every column in this table rejects DBNull, so a row cannot be added until all of its
            ' fields hold values.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.Unique = true
            ' MaxLength limits apply to string columns: a three-character qTrnCode such as "ABC"
            ' exceeds the limit of 2 and is rejected when assigned.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            ' KeyInDate is a Date column, so only the null rule applies; it has no MaxLength.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnEPFTrnCode.AllowDBNull = false
            Me.columnEPFTrnCode.MaxLength = 5
            Me.columnEPFTrnCodeRev.AllowDBNull = false
            Me.columnEPFTrnCodeRev.MaxLength = 5
            Me.columnRunNoPrefix.AllowDBNull = false
            Me.columnRunNoPrefix.MaxLength = 1
            Me.columnEInvClassification.AllowDBNull = false
            Me.columnEInvClassification.MaxLength = 5
            Me.columnTaxType.AllowDBNull = false
            Me.columnTaxType.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOTransactionCalsavoRow() As aaDORDAVIOTransactionCalsavoRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds; the
            ' row stays detached until it is added to Rows.
            Return CType(Me.NewRow,aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes every row created by the base table, including NewRow
            ' and rows loaded by Fill or ReadXml, an instance of the typed row class.
            Return New aaDORDAVIOTransactionCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table so that row arrays it creates
            ' internally use this type.
            Return GetType(aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so generic RowChanged handlers see the change before typed
            ' ones; the typed event is raised only when at least one handler is attached, because
            ' the backing delegate is Nothing otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanged(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the proposed values are committed, so a typed handler sees
            ' the row with the action about to be applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanging(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked Deleted; its current values can no longer be read
            ' through the normal accessors at that point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleted(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the delete takes effect and forwards the same typed row and action to
            ' typed handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleting(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOTransactionCalsavoRow(ByVal row As aaDORDAVIOTransactionCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once, unlike calling Delete on
            ' the row, which only marks it Deleted so that a later update can send the delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type containing a sequence of two wildcards and two fixed
            ' attributes, and also makes sure the DataSet's full schema is present in the caller's
            ' set xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance supplies the namespace for the fixed attribute and the full
            ' schema that is registered below.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value for an unbounded maximum, so the XSD-namespace
            ' wildcard may occur zero or more times.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard requires at least one element, so the payload carries diffgram
            ' content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOTransactionCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas under the same target namespace, each one is
            ' serialized and compared with this DataSet's schema, so that repeated calls do not
            ' register the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1; each candidate schema is then
                    ' serialized into the reused s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer, earlier
                        ' candidate from lingering after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte walk for candidates that cannot
                        ' be equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in lockstep and stops at the first
                            ' unequal pair or when s1 reaches its end; the body is empty because
                            ' all the work happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding the schema again; for example, a second call with the
                            ' same set returns here, because the first call added an identical
                            ' schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no stored schema matched; Add
            ' then registers the DataSet schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOInvestmentTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOInvestmentTypeCalsavoRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass in the constructor or by InitVars after Clone or
        ''' deserialization; the column properties below return them unchanged.
        ''' </summary>
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnTypeInv As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSubCategory As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and the primary-key
            ' constraint are applied together.
            MyBase.New
            Me.TableName = "aaDORDAVIOInvestmentTypeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Creates the table with no columns or rows; it copies only the name and the settings
            ' from the source table, and it requires that the table belong to a DataSet, whose
            ' settings are read.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise the new table keeps following the DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by reference.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then points the typed fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if this table's columns were never bound, for example when
                ' InitVars found no column with this name.
                Return Me.columnqInvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCategory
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
                ' Rows.Count includes rows marked Deleted that are still waiting for
                ' AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOInvestmentTypeCalsavoRow
            Get
                ' An index outside 0 to Count - 1 raises the Rows collection's out-of-range error;
                ' the cast holds because NewRowFromBuilder creates every row.
                Return CType(Me.Rows(index),aaDORDAVIOInvestmentTypeCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanging As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanged As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleting As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleted As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
            ' The row must be detached and created by this table; a qInvType that already exists
            ' fails the primary-key constraint, and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal qInvType As String, ByVal TypeInv As String, ByVal Category As String, ByVal SubCategory As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Values are assigned by position, in the order InitClass created the columns:
            ' qInvType, TypeInv, Category, SubCategory, KeyInDate, KeyInBy.
            Dim rowaaDORDAVIOInvestmentTypeCalsavoRow As aaDORDAVIOInvestmentTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
            ' Every column rejects DBNull, so an argument left without a value makes the add fail
            ' instead of storing a blank row.
            Dim columnValuesArray() As Object = New Object() {qInvType, TypeInv, Category, SubCategory, KeyInDate, KeyInBy}
            rowaaDORDAVIOInvestmentTypeCalsavoRow.ItemArray = columnValuesArray
            ' The row joins the table here; on a duplicate key or a length violation, an exception
            ' is thrown and the new row is never returned.
            Me.Rows.Add(rowaaDORDAVIOInvestmentTypeCalsavoRow)
            Return rowaaDORDAVIOInvestmentTypeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInvType(ByVal qInvType As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Searches the primary key set by Constraint1; returns Nothing when no row has this
            ' qInvType, for example any lookup on an empty table.
            Return CType(Me.Rows.Find(New Object() {qInvType}),aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows and creates the new instance through
            ' CreateInstance; InitVars must then bind the clone's fields, or its column properties
            ' would return Nothing.
            Dim cln As aaDORDAVIOInvestmentTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOInvestmentTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Ensures that Clone and Copy return this typed table rather than a plain DataTable.
            Return New aaDORDAVIOInvestmentTypeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' These names must match the ones given in InitClass, or the lookup returns Nothing.
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnTypeInv = MyBase.Columns("TypeInv")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSubCategory = MyBase.Columns("SubCategory")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnTypeInv = New Global.System.Data.DataColumn("TypeInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeInv)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSubCategory = New Global.System.Data.DataColumn("SubCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategory)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes qInvType the primary key, which FindByqInvType depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvType}, true))
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.Unique = true
            ' A qInvType of 11 characters, such as "ABCDEFGHIJK", exceeds the limit of 10 and is
            ' rejected when assigned; the three descriptive columns allow up to 100 characters.
            Me.columnqInvType.MaxLength = 10
            Me.columnTypeInv.AllowDBNull = false
            Me.columnTypeInv.MaxLength = 100
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 100
            Me.columnSubCategory.AllowDBNull = false
            Me.columnSubCategory.MaxLength = 100
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOInvestmentTypeCalsavoRow() As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Returns a detached row; set all six fields and then pass it to
            ' AddaaDORDAVIOInvestmentTypeCalsavoRow to insert it.
            Return CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
    End Class
    
End Class
End Namespace
