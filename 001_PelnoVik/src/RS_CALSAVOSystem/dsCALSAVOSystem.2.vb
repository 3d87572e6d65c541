' Defines two typed data tables held inside a typed DataSet: one keyed by a two-character
' transaction code, the other keyed by an investment type code of up to ten characters. Each table
' builds its columns once in InitClass. InitVars later points the typed column fields at the
' columns a cloned or deserialized instance actually holds. Typed add, find, new-row and remove
' helpers wrap the base Rows collection. Base row events are re-raised as typed events. The shared
' schema provider adds the DataSet schema to a caller's schema set only when no byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOSystem
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOTransactionCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTransactionCalsavoRow)
        
        ''' <summary>
        ''' Re-binds every typed column field by looking up the column by name in the base Columns
        ''' collection. Other members reach columns only through these fields, so a column renamed
        ''' in InitClass but not here would leave its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        ''' <summary>
        ''' Creates the ten columns in a fixed order. That order sets the position of each value in
        ''' ItemArray, so reordering the additions changes which value lands in which column for any
        ''' code that fills rows positionally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            ' The third argument marks this unique constraint as the table's primary key, which is
            ' what Rows.Find depends on. Adding a second row whose qTrnCode equals an existing one
            ' throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
            ' A transaction code is required, unique and at most two characters, so assigning a
            ' three-character code is rejected with an exception when the value is set.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.Unique = true
            Me.columnqTrnCode.MaxLength = 2
            ' From here on every column is non-nullable and each string column gets a length cap.
            ' A row left with any column unset fails when it is added to the table.
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            ' KeyInDate is a Date column, so it gets no MaxLength, only the non-null rule.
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
        
        ''' <summary>
        ''' Returns a detached row of the typed class, because the base NewRow routes through the
        ''' overridden NewRowFromBuilder. The row is not part of the table until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOTransactionCalsavoRow() As aaDORDAVIOTransactionCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it materialises a row, so every row in this table is
        ''' an aaDORDAVIOTransactionCalsavoRow and the casts in the event handlers hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOTransactionCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first so untyped RowChanged subscribers see the change, then
        ''' raises the typed event with the row cast to its typed class and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOTransactionCalsavoRowChanged(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The Changing event fires before the change is applied; an exception thrown by a handler
        ''' propagates out of the call that triggered the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOTransactionCalsavoRowChanging(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been deleted, passing the typed row and the delete action to typed
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleted(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion; as with Changing, an exception from a handler escapes the Delete
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleting(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection and leaves it detached, so no deleted
        ''' row state is kept for later change tracking, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOTransactionCalsavoRow(ByVal row As aaDORDAVIOTransactionCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XmlSchemaProvider for the table type. It describes the table as a sequence
        ''' of lax wildcards with two fixed attributes, and makes sure the whole DataSet schema is
        ''' present in xs exactly once before returning that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh DataSet instance is created only to read its namespace and serializable
            ' schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            ' First wildcard: zero or more elements from the XML Schema namespace, validated only
            ' where a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: one required element from the diffgram namespace, which carries the
            ' table's row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the DataSet namespace and the table type name, so a
            ' reader can map the wildcard content back to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOTransactionCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the schema describing the entire DataSet, not just this table; this schema is
            ' what gets added to or matched against xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Byte comparison is needed only when xs already holds schemas under the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once, and each candidate schema is
                    ' compared against these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier, longer
                        ' schema cannot remain in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while their bytes agree. It stops at
                            ' the first differing byte, or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and adding it again is skipped. For
                            ' example, two 500-byte streams that agree throughout leave
                            ' s1.Position at 500.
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
            ' Reached when no schema under the namespace matched byte for byte, or none existed,
            ' so the DataSet schema is added to the caller's set.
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
        ''' Each column field is assigned by InitClass for a new table and re-assigned by InitVars
        ''' after cloning or deserialization; the typed properties below return these fields.
        ''' </summary>
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnTypeInv As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSubCategory As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column and constraint setup, so the whole schema is
        ''' applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOInvestmentTypeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' own DataSet; otherwise they are left to be inherited. table.DataSet is dereferenced, so
        ''' the source table is expected to belong to a DataSet.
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
        ''' The base constructor restores columns and rows from the serialized data, and InitVars
        ''' then binds the typed fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the live DataColumn objects, for use in expressions,
        ''' sorting, binding or Find calls that need column references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' Hidden from property browsers; it simply reports the number of rows currently in the
        ''' collection, including rows marked deleted.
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
        ''' Indexes the base Rows collection and casts the result; an index outside zero to Count
        ''' minus one throws from the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOInvestmentTypeCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOInvestmentTypeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised in the same way as those of the transaction table,
        ''' carrying the typed row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanging As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanged As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleting As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleted As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table's NewRow. A row that already belongs to a table, or
        ''' that breaks a constraint, makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the row from values placed in ItemArray in InitClass column order. For example,
        ''' the values ("EQ", "Equity", "Shares", "Listed", today, "admin") fill qInvType through
        ''' KeyInBy. A qInvType longer than ten characters is rejected when ItemArray is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal qInvType As String, ByVal TypeInv As String, ByVal Category As String, ByVal SubCategory As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            Dim rowaaDORDAVIOInvestmentTypeCalsavoRow As aaDORDAVIOInvestmentTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qInvType, TypeInv, Category, SubCategory, KeyInDate, KeyInBy}
            rowaaDORDAVIOInvestmentTypeCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOInvestmentTypeCalsavoRow)
            Return rowaaDORDAVIOInvestmentTypeCalsavoRow
        End Function
        
        ''' <summary>
        ''' Works because the unique constraint in InitClass makes qInvType the primary key. Returns
        ''' Nothing when no row has that code, and matching follows the table's CaseSensitive
        ''' setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInvType(ByVal qInvType As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qInvType}),aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure into an instance from CreateInstance. InitVars then
        ''' re-binds the typed fields to the columns the clone actually holds, so its properties
        ''' never point at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOInvestmentTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOInvestmentTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so that copies are of this typed class rather than a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOInvestmentTypeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name, so the names here must stay in step with those
            ' given in InitClass.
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
            ' Six columns are added in this order, and that order is the positional order used by
            ' the value-based Add overload.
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
            ' Marks qInvType as the primary key through the last argument, which FindByqInvType
            ' relies on; duplicate codes raise a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvType}, true))
            ' Every column is required. Code values are capped at 10 characters, the three
            ' descriptive text columns at 100, and KeyInBy at 20.
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.Unique = true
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
        
        ''' <summary>
        ''' Returns a detached typed row with this table's columns. It must be filled and then
        ''' passed to the Add overload before it becomes part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOInvestmentTypeCalsavoRow() As aaDORDAVIOInvestmentTypeCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
    End Class
    
End Class
End Namespace
