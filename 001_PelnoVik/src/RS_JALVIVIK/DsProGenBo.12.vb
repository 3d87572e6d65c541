' Holds part of the typed DataSet DsProGenBo: an XML schema provider for a lookup table, plus a
' complete typed DataTable with six columns. The public constructor builds the columns through
' InitClass. The deserialization path and Clone instead run InitVars, which re-binds the cached
' column fields to columns that already exist by name. Every column accessor reads those fields,
' so whichever path creates the table must run one of the two methods first. Rows are always
' created as the typed row class through NewRowFromBuilder, and each base row change or delete
' notification is re-raised as a typed event after the base handler runs.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
            
            ''' <summary>
            ''' Builds the XML complex type describing this table, then makes sure the dataset's own
            ''' schema is in the caller's schema set. It adds that schema only when no
            ''' byte-identical copy is already present, so repeated calls with the same set do not
            ''' pile up duplicate schemas.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and serializable
                ' schema. It never receives rows.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' processed laxly, which lets an inline schema come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly
                ' one element from the diffgram namespace is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, the dataset namespace and the table type
                ' name, so a reader of the schema can tie the element back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Existing schemas are compared only when the set already holds something for the
                ' same target namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. s2 is truncated and
                        ' reused for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time and stops at the end of
                                ' s1 or at the first differing byte. For two identical 500-byte
                                ' schemas it stops with Position 500 equal to Length, and the type
                                ' is returned without adding anything. If the bytes differ at
                                ' index 119, both streams have read 120 bytes, Position is below
                                ' Length, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early Return path as well
                        ' as when the loop runs out of candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the target namespace exists, or when none of those
                ' present is byte-identical. In the second case a further schema with the same
                ' namespace is added alongside the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            
            ''' <summary>
            ''' Cached references to the table's columns. They stay Nothing until InitClass or
            ''' InitVars assigns them, and every column property below simply returns them.
            ''' </summary>
            Private columnTBDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnDebitAmt As Global.System.Data.DataColumn
            
            Private columnCreditAmt As Global.System.Data.DataColumn
            
            Private columnTBType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before InitClass adds columns. BeginInit and EndInit bracket the
            ''' column setup so that initialization is finished only after all six columns and their
            ''' constraints exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstGetRetainProfit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, which must belong to a DataSet because its
            ''' DataSet properties are read. CaseSensitive, Locale and Namespace are copied only
            ''' when they differ from the dataset's values, so settings that match the dataset keep
            ''' following it. No columns are added here, so the column fields stay Nothing until
            ''' InitVars runs.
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
            ''' The base constructor restores the columns from serialized data. InitVars then points
            ''' the cached fields at those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, or Nothing if neither InitClass nor InitVars has run on
            ''' this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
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
            Public ReadOnly Property DebitAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes into Rows and casts the result. An out-of-range index throws from the Rows
            ''' collection, and the cast succeeds because NewRowFromBuilder only ever creates the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the matching On overrides below, each time
            ''' after the base DataTable handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made by this table's NewRow. The DataRowCollection refuses a row that
            ''' already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it through ItemArray in the column order set by InitClass, and
            ''' attaches it. Constraint checks apply while the values are set. For example, a
            ''' qFundCode of 16 characters exceeds MaxLength 15 and is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal TBType As String) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Dim rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, DebitAmt, CreditAmt, TBType}
                rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone produces the copy through CreateInstance. InitVars then re-binds
                ' the copy's fields by name so its accessors return the copy's own columns rather
                ' than Nothing.
                Dim cln As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class whenever it needs a new instance of the same type, for
                ' example in Clone, so the copy is the typed table and not a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name. If a name is absent, the DataColumnCollection indexer
                ' yields Nothing, so the field and its accessor return Nothing rather than failing
                ' here.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnTBType = MyBase.Columns("TBType")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes the ItemArray order used in
                ' AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow. Reordering them shifts values
                ' into the wrong columns.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnTBType = New Global.System.Data.DataColumn("TBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                ' TBDate, qFundCode and qCurrencyCode must have values, while TBType may stay
                ' null. The length limits are 15 characters for qFundCode and 3 each for
                ' qCurrencyCode and TBType, so a four-character qCurrencyCode is refused.
                Me.columnTBDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' DebitAmt and CreditAmt can be given values while a row is still detached, as the
                ' Add overload does through ItemArray. Once the row belongs to the table,
                ' assigning either column throws.
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
                Me.columnTBType.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetRetainProfitRow() As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                ' The row is created detached. It joins the table only when passed to
                ' AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes every row the table creates a
                ' pLorvoVexDailyTrialBalanceMstGetRetainProfitRow, which the casts in Item and the
                ' event handlers rely on.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so row arrays the base class builds
            ''' use the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
End Namespace
