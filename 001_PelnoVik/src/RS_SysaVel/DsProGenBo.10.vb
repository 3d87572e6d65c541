' Defines a typed ADO.NET table for the v_LorvoVexDailyTBMst rows and a second typed table holding
' only a ShortGL string. InitClass builds the first table's columns, types, length limits, null
' rules and a two-column primary key. The overridden row hooks turn base DataTable notifications
' into typed events. GetTypedTableSchema publishes an XML schema and adds the DataSet schema to a
' schema set only when no byte-identical copy is already there. The second table's constructors,
' Clone and InitVars keep its ShortGL column field bound to the column of that name, so names must
' stay in step with the schema.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexDailyTBMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexDailyTBMstRow)
        
        ''' <summary>
        ''' Columns are added in a fixed order, and that order sets each value's index in ItemArray,
        ''' so reordering these lines shifts values for any code that fills rows positionally; every
        ''' column uses MappingType.Element, so in XML each value is written as a child element, not
        ''' an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            ' DebitAmt, CreditAmt and SumDRCR are Decimal, so amounts keep exact base-10 digits
            ' rather than binary floating-point rounding.
            Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmt)
            Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmt)
            Me.columnSumDRCR = New Global.System.Data.DataColumn("SumDRCR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumDRCR)
            Me.columnqRptGrpID = New Global.System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnRptGrpDesc = New Global.System.Data.DataColumn("RptGrpDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrpDesc)
            Me.columnqRptGrp1ID = New Global.System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp1ID)
            Me.columnRptGrp1Desc = New Global.System.Data.DataColumn("RptGrp1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrp1Desc)
            Me.columnqRptGrp2ID = New Global.System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp2ID)
            Me.columnRptGrp2Desc = New Global.System.Data.DataColumn("RptGrp2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrp2Desc)
            Me.columnTBType = New Global.System.Data.DataColumn("TBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' ValuationGL is a non-null Boolean, while UTFlag below gets no AllowDBNull rule and
            ' so may hold DBNull.
            Me.columnValuationGL = New Global.System.Data.DataColumn("ValuationGL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationGL)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            ' CashFlag is a Short like UTFlag, but unlike it, it is made non-null further down.
            Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            ' The final True makes TBDate plus GLCode the primary key, so Rows.Find can take those
            ' two values, and adding a second row with the same date and the same GL code throws a
            ' ConstraintException; the same GL code on different dates is allowed.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
            Me.columnTBDate.AllowDBNull = false
            Me.columnGLCode.AllowDBNull = false
            ' Setting a string longer than MaxLength is rejected with an ArgumentException, so
            ' GLCode values can hold up to 30 characters, and a 31-character code fails when
            ' assigned.
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' Currency codes are capped at 3 characters here and for FundCurrency, so values such
            ' as a three-letter currency code fit exactly.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
            Me.columnDebitAmt.AllowDBNull = false
            Me.columnCreditAmt.AllowDBNull = false
            ' SumDRCR is read-only and has no non-null rule, so once a row is in the table,
            ' assigning it throws ReadOnlyException, and it may be left as DBNull.
            Me.columnSumDRCR.ReadOnly = true
            Me.columnqRptGrpID.AllowDBNull = false
            Me.columnqRptGrpID.MaxLength = 10
            Me.columnRptGrpDesc.AllowDBNull = false
            Me.columnRptGrpDesc.MaxLength = 50
            Me.columnqRptGrp1ID.AllowDBNull = false
            Me.columnqRptGrp1ID.MaxLength = 10
            Me.columnRptGrp1Desc.AllowDBNull = false
            Me.columnRptGrp1Desc.MaxLength = 150
            Me.columnqRptGrp2ID.AllowDBNull = false
            Me.columnqRptGrp2ID.MaxLength = 10
            Me.columnRptGrp2Desc.AllowDBNull = false
            Me.columnRptGrp2Desc.MaxLength = 50
            Me.columnTBType.AllowDBNull = false
            Me.columnTBType.MaxLength = 3
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnValuationGL.AllowDBNull = false
            ' From FundCurrency on, only lengths are set, so FundCurrency, qManagerCode, FundDesc,
            ' FundName and NAV may all be DBNull, and callers must check for null before reading
            ' them.
            Me.columnFundCurrency.MaxLength = 3
            Me.columnqManagerCode.MaxLength = 15
            Me.columnFundDesc.MaxLength = 350
            Me.columnFundName.MaxLength = 350
            Me.columnCashFlag.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newv_LorvoVexDailyTBMstRow() As v_LorvoVexDailyTBMstRow
            ' NewRow goes through NewRowFromBuilder below, which is why this cast succeeds; the
            ' row is detached and joins the table only when passed to Rows.Add.
            Return CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this override, so every row created for this table is the
            ' typed row class; without it the casts in NewRow and in the event hooks would fail.
            Return New v_LorvoVexDailyTBMstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table the row class, so arrays of rows it builds use the typed row
            ' type.
            Return GetType(v_LorvoVexDailyTBMstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event fires only when something is
            ' subscribed, which skips building the typed event arguments when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.v_LorvoVexDailyTBMstRowChangedEvent) Is Nothing) Then
                RaiseEvent v_LorvoVexDailyTBMstRowChanged(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so a handler that throws here stops the change
            ' from taking effect.
            MyBase.OnRowChanging(e)
            If (Not (Me.v_LorvoVexDailyTBMstRowChangingEvent) Is Nothing) Then
                RaiseEvent v_LorvoVexDailyTBMstRowChanging(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked Deleted here, so handlers that read its current values get
            ' a DeletedRowInaccessibleException and need the Original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.v_LorvoVexDailyTBMstRowDeletedEvent) Is Nothing) Then
                RaiseEvent v_LorvoVexDailyTBMstRowDeleted(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.v_LorvoVexDailyTBMstRowDeletingEvent) Is Nothing) Then
                RaiseEvent v_LorvoVexDailyTBMstRowDeleting(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removev_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
            ' Rows.Remove takes the row out of the table at once, rather than marking it Deleted,
            ' so a later adapter update sends no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type whose sequence is any number of elements from the XML Schema
        ''' namespace followed by one DiffGram element, each checked laxly, and it makes sure the
        ''' schema set also holds this DataSet's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs, while
            ' MinOccurs 0 lets the element be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one DiffGram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "v_LorvoVexDailyTBMstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Duplicates are searched for only when the set already has a schema for the same
            ' target namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate is then
                    ' serialized into s2 and compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes from an earlier schema
                        ' never mix into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first unequal pair or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken to mean the set already holds this
                            ' schema, so the type is returned without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or when no stored schema matched byte for byte; in
            ' both cases the DataSet schema joins the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the table's setup is applied as one
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table settings but no columns or rows from another table. CaseSensitive,
        ''' Locale and Namespace are set only where the source differs from its own DataSet, so
        ''' inherited values stay inherited. Locales are compared by culture name. The source table
        ''' must belong to a DataSet, or reading table.DataSet throws a NullReferenceException.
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
        ''' then points the column field at the restored ShortGL column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitVars, so it is Nothing when no column named ShortGL
                ' exists.
                Return Me.columnShortGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            Get
                ' The index is passed straight to the row collection, so a value outside 0 to
                ' Count minus 1 throws, and the cast holds because rows are created as the typed
                ' row class.
                Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            ' The row must be detached: a row already in this or another table is rejected by
            ' Rows.Add with an ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal ShortGL As String) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            ' The single value fills the first column by position. For example, calling this with
            ' "AB1234" creates a row whose ShortGL is "AB1234" and appends it, and a wrong column
            ' order would put the value elsewhere.
            Dim rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            Dim columnValuesArray() As Object = New Object() {ShortGL}
            rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            Return rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without rows; InitVars then binds the clone's
            ' ShortGL field to the column found by name in the clone's own Columns.
            Dim cln As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy build new tables through this, which is how they come back
            ' as this typed class rather than a plain DataTable.
            Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The column is looked up by name, so renaming the ShortGL column without changing
            ' this string leaves the field Nothing.
            Me.columnShortGL = MyBase.Columns("ShortGL")
        End Sub
        
    End Class
    
End Class
End Namespace
