' Defines part of a typed DataSet: the XML schema method for FoCshProposeTrnDataTable and the full
' bank-detail table, _FoCshBankDetailDataTable. The bank-detail table builds its fourteen columns
' in InitClass, keeps a field pointing at each one, and makes fund code plus currency code its
' primary key. InitVars points those fields at the columns again by name whenever a copy is built
' another way, such as by Clone or by deserialization. Row events from the base DataTable are
' passed on as typed events that carry _FoCshBankDetailRow. GetTypedTableSchema describes the
' table for XML serialization and adds the DataSet's schema to the given schema set only when an
' equal one is not already there.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCshProposeTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshProposeTrnRow)
        
        ''' <summary>
        ''' Returns a complex type whose content is open: any XSD element, then one diffgram
        ''' element. Along the way it makes sure the owning DataSet's schema is in xs, comparing
        ''' serialized bytes so that an equal schema is not added twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            ' Nothing else from it reaches the result.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how XmlSchemaAny expresses "zero or
            ' more, unbounded".
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a schema for them is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs 1 and MaxOccurs left at its default of 1, exactly one element from
            ' the diffgram namespace must follow the XSD elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute ties the type to the DataSet's namespace, so readers can match
            ' the XML to this DataSet.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed table type name lets a reader of the schema tell which typed table the
            ' complex type describes.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCshProposeTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only if xs already holds schemas for this target
            ' namespace. Otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and every candidate is compared
                    ' against these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cut back to empty before each candidate is written. Otherwise
                        ' bytes left from a longer earlier schema would change its length and
                        ' break the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match. For example, 4,120 bytes against 4,096 bytes goes straight to the
                        ' next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, so both positions move
                            ' together. The loop stops at the end of s1 or when a pair of bytes
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema, so xs keeps one copy per namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit: a normal end,
                    ' the early Return above, or an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the DataSet schema is
            ' then registered in xs before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _FoCshBankDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of _FoCshBankDetailRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built with New() and set again
        ''' by InitVars on copies. The typed Column properties below just return these fields.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAdditionalCash As Global.System.Data.DataColumn
        
        Private columnActualBankBalance As Global.System.Data.DataColumn
        
        Private columnGLBankBalance As Global.System.Data.DataColumn
        
        Private columnEffectiveBankBalance As Global.System.Data.DataColumn
        
        Private columnInflow As Global.System.Data.DataColumn
        
        Private columnOutflow As Global.System.Data.DataColumn
        
        Private columnCashAvailable As Global.System.Data.DataColumn
        
        Private columnCapitalInOut As Global.System.Data.DataColumn
        
        Private columnPlaceFlag As Global.System.Data.DataColumn
        
        Private columnUploadedFlag As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with all columns and constraints. BeginInit and EndInit wrap
        ''' InitClass so that the table's setup is finished as a single step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_FoCshBankDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns. table.DataSet
        ''' is read with no Nothing check, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the DataSet's setting. When
            ' they match, the new table is left to follow its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, so two distinct CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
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
        ''' Deserialization constructor. The base class restores the columns from the serialized
        ''' data, and InitVars then sets the typed fields from those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties let callers reach a column directly without looking it up by its
        ''' name string. They return whatever InitClass or InitVars last stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdditionalCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualBankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveBankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalInOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapitalInOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadedFlag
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Row count straight from Rows. It includes rows marked Deleted but not yet accepted,
        ''' since those stay in the collection.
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
        ''' Indexes into Rows and casts the result. An index outside 0 to Count minus 1 raises the
        ''' collection's range exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetailRow
            Get
                Return CType(Me.Rows(index),_FoCshBankDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the matching OnRow overrides below, after the
        ''' base handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowChanging As _FoCshBankDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowChanged As _FoCshBankDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowDeleting As _FoCshBankDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowDeleted As _FoCshBankDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by New_FoCshBankDetailRow or NewRow. Rows.Add checks the constraints, so
        ''' a duplicate fund and currency pair or a null required column throws here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The parameters are in the same order as the columns
        ''' in InitClass, because they are assigned by position through ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_FoCshBankDetailRow( _
                    ByVal qFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal AdditionalCash As Decimal,  _
                    ByVal ActualBankBalance As Decimal,  _
                    ByVal GLBankBalance As Decimal,  _
                    ByVal EffectiveBankBalance As Decimal,  _
                    ByVal Inflow As Decimal,  _
                    ByVal Outflow As Decimal,  _
                    ByVal CashAvailable As Decimal,  _
                    ByVal CapitalInOut As Decimal,  _
                    ByVal PlaceFlag As String,  _
                    ByVal UploadedFlag As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As _FoCshBankDetailRow
            Dim row_FoCshBankDetailRow As _FoCshBankDetailRow = CType(Me.NewRow,_FoCshBankDetailRow)
            ' The array order must match the column order. For example, ("F01", "USD", 0D, 500D,
            ' 480D, 500D, 20D, 10D, 510D, 0D, "P", "N", "user", Now) fills qFundCode through
            ' KeyInDate in sequence.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, AdditionalCash, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, CapitalInOut, PlaceFlag, UploadedFlag, KeyInBy, KeyInDate}
            ' Assigning ItemArray checks each value against its column's type and MaxLength. A
            ' 4-character currency code, for instance, fails because qCurrencyCode allows 3
            ' characters.
            row_FoCshBankDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_FoCshBankDetailRow)
            Return row_FoCshBankDetailRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, with the fund code first and the
        ''' currency code second. Returns Nothing when no row has that pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeqCurrencyCode(ByVal qFundCode As String, ByVal qCurrencyCode As String) As _FoCshBankDetailRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, qCurrencyCode}),_FoCshBankDetailRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance created through CreateInstance.
        ''' InitVars then points the typed fields at the clone's own columns, so they do not point
        ''' at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _FoCshBankDetailDataTable = CType(MyBase.Clone,_FoCshBankDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Overriding CreateInstance makes base operations such as Clone and Copy produce this
        ''' typed table rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _FoCshBankDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Sets each field from the column with the same name. A name missing from Columns leaves
        ''' its field as Nothing, so column names must match InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnAdditionalCash = MyBase.Columns("AdditionalCash")
            Me.columnActualBankBalance = MyBase.Columns("ActualBankBalance")
            Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
            Me.columnEffectiveBankBalance = MyBase.Columns("EffectiveBankBalance")
            Me.columnInflow = MyBase.Columns("Inflow")
            Me.columnOutflow = MyBase.Columns("Outflow")
            Me.columnCashAvailable = MyBase.Columns("CashAvailable")
            Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnUploadedFlag = MyBase.Columns("UploadedFlag")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Creates the fourteen columns in a fixed order, which is the ItemArray order used by the
        ''' typed Add overload. It also sets the key, the null rules and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAdditionalCash = New Global.System.Data.DataColumn("AdditionalCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCash)
            Me.columnActualBankBalance = New Global.System.Data.DataColumn("ActualBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualBankBalance)
            Me.columnGLBankBalance = New Global.System.Data.DataColumn("GLBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLBankBalance)
            Me.columnEffectiveBankBalance = New Global.System.Data.DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveBankBalance)
            Me.columnInflow = New Global.System.Data.DataColumn("Inflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflow)
            Me.columnOutflow = New Global.System.Data.DataColumn("Outflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutflow)
            Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashAvailable)
            Me.columnCapitalInOut = New Global.System.Data.DataColumn("CapitalInOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalInOut)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnUploadedFlag = New Global.System.Data.DataColumn("UploadedFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadedFlag)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The True argument makes this unique constraint the primary key, which Rows.Find
            ' depends on. Adding ("F01","USD") twice throws ConstraintException on the second add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnqCurrencyCode}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' The length limits are 15 for the fund code and the place flag, 3 for the currency
            ' code, 1 for the uploaded flag and 25 for KeyInBy. They are enforced whenever a value
            ' is set.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            ' None of the columns allows DBNull. Any row added through Add_FoCshBankDetailRow(row)
            ' must therefore have every column set first, or the add throws.
            Me.columnAdditionalCash.AllowDBNull = false
            Me.columnActualBankBalance.AllowDBNull = false
            Me.columnGLBankBalance.AllowDBNull = false
            Me.columnEffectiveBankBalance.AllowDBNull = false
            Me.columnInflow.AllowDBNull = false
            Me.columnOutflow.AllowDBNull = false
            Me.columnCashAvailable.AllowDBNull = false
            Me.columnCapitalInOut.AllowDBNull = false
            Me.columnPlaceFlag.AllowDBNull = false
            Me.columnPlaceFlag.MaxLength = 15
            Me.columnUploadedFlag.AllowDBNull = false
            Me.columnUploadedFlag.MaxLength = 1
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 25
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that carries this table's columns. It is not in Rows until
        ''' it is passed to Add_FoCshBankDetailRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_FoCshBankDetailRow() As _FoCshBankDetailRow
            Return CType(Me.NewRow,_FoCshBankDetailRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this method, which is what makes every row created by the table a
        ''' _FoCshBankDetailRow and lets the casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _FoCshBankDetailRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, for example when it creates rows
        ''' while loading data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_FoCshBankDetailRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first. The typed event is raised only when it has a subscriber, and
        ''' the plain row is cast to the typed row to build the event argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._FoCshBankDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowChanged(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the event before a change: base handling first, then a typed event only
        ''' if a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._FoCshBankDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowChanging(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. The row passed on is still the same typed object,
        ''' so handlers should not read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._FoCshBankDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowDeleted(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion. Base handling first, then the typed event only when a handler is
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._FoCshBankDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowDeleting(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, rather than marking it
        ''' Deleted, so no delete is left pending for a later save.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
