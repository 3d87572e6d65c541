Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns a complex type whose body is an open sequence rather than the real columns,
            ''' and makes sure the full dataset schema is in the set. A copy of that schema already
            ''' in the set is never added twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type describes the payload as a schema wildcard followed by a
                ' diffgram, not this table's columns. Both exit paths return this one object, so
                ' it must be fully built before the schema set is checked.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' The sequence keeps its items in the order they are added: the XML Schema
                ' wildcard first, then the diffgram wildcard. Swapping the two Add calls would
                ' change the expected element order.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its namespace and serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits the inline schema element, so a reader can meet a
                ' schema ahead of the diffgram data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The lax wildcard from the XML Schema namespace, optional and unbounded, lets an
                ' inline schema come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' XmlSchemaParticle treats Decimal.MaxValue as unbounded, so any number of schema
                ' elements may appear here.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard matches the diffgram element, which carries the row data
                ' with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required, exactly once, and is processed laxly.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The type gets two attributes with fixed values, so an instance of it names both
                ' the dataset namespace and the table class it belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values tie the type to this dataset's namespace and this table's type
                ' name.
                attribute1.FixedValue = ds.Namespace
                ' These are added to the type's own Attributes collection, not to the sequence, so
                ' they describe attributes of the element rather than child elements.
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached as the type's content model by reference, so both
                ' wildcards added above are part of it.
                type.Particle = sequence
                ' This is the schema of the whole dataset, not just this table.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the namespace is already present. Otherwise the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized form of dsSchema. It is written once before the loop
                    ' because it is the same for every candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' s2 holds the serialized form of one existing schema at a time and is
                    ' refilled for each candidate.
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Writing leaves s1 positioned at its end, which is why both streams are
                        ' rewound before any byte comparison.
                        dsSchema.Write(s1)
                        ' Only schemas already registered under the same target namespace are
                        ' candidates. The enumerator is untyped, so each item is cast below.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' If every candidate fails the comparison, the loop ends, the Finally
                        ' block closes both streams, and control falls through to xs.Add.
                        Do While schemas.MoveNext
                            ' The cast assumes the collection holds only XmlSchema objects. Any
                            ' other item would throw an InvalidCastException here.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every schema in the namespace, so it is truncated
                            ' before each write. Without this a shorter schema would be compared
                            ' against leftover bytes.
                            s2.SetLength(0)
                            ' Writing serializes the candidate with the same Write call used for
                            ' dsSchema, so identical schemas produce identical bytes. For example,
                            ' two equal 1200-byte schemas both yield streams of length 1200.
                            schema.Write(s2)
                            ' A candidate of a different length cannot match, so the byte loop is
                            ' skipped for it.
                            If (s1.Length = s2.Length) Then
                                ' Rewinding is required. Without it s1.Position already equals
                                ' s1.Length after the write, the byte loop would not run, and the
                                ' check below would treat any candidate of equal length as a
                                ' match.
                                s1.Position = 0
                                ' s2 is rewound as well so that both ReadByte calls start at
                                ' offset zero and compare bytes at the same position.
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. ReadByte
                                ' is called on both streams in every test, so the two positions
                                ' advance together. For example, two 1200-byte schemas that differ
                                ' at byte 37 stop with Position at 38, short of 1200, so they do
                                ' not count as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full byte-for-byte match reaches the end of s1. The
                                ' existing schema is then reused and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding dsSchema. This avoids registering a
                                    ' duplicate of the same schema under that namespace.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early return of
                        ' type from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            ' Close releases the memory stream. It runs after the return value has
                            ' been chosen, so the returned type is not affected.
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            ' s2 is closed independently of s1, so a failure in one check does not
                            ' stop the other stream from being closed.
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no schema in it is byte-identical to
                ' dsSchema.
                xs.Add(dsSchema)
                ' The same type object is returned whether or not dsSchema was just added, so
                ' callers get an identical result on a first or repeated call.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            ''' <summary>
            ''' Column fields are bound by name in InitVars. Until then they are Nothing, and every
            ''' ...Column property returns Nothing.
            ''' </summary>
            Private columnType As Global.System.Data.DataColumn
            
            Private _columnCustody_A_C As Global.System.Data.DataColumn
            
            Private columnRefNo As Global.System.Data.DataColumn
            
            Private columnISIN As Global.System.Data.DataColumn
            
            Private columnNo_of_Shares As Global.System.Data.DataColumn
            
            Private columnTrade_Date As Global.System.Data.DataColumn
            
            Private columnSett_Date As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PRICE is the only numeric column passed as Double in the value-based Add overload.
            ''' The other amounts use Decimal or Integer, so PRICE values are subject to binary
            ''' floating-point rounding.
            ''' </summary>
            Private columnPRICE As Global.System.Data.DataColumn
            
            Private columnNet_Sett_Amount As Global.System.Data.DataColumn
            
            Private columnNon_Billable As Global.System.Data.DataColumn
            
            Private columnGlobal_Agent As Global.System.Data.DataColumn
            
            Private _columnBuyer___Seller As Global.System.Data.DataColumn
            
            Private columnClearing_Broker As Global.System.Data.DataColumn
            
            Private columnPSET As Global.System.Data.DataColumn
            
            Private columnSTAMPDUTY As Global.System.Data.DataColumn
            
            Private columnBROKERAGE As Global.System.Data.DataColumn
            
            Private columnGST_BROKERAGE As Global.System.Data.DataColumn
            
            Private columnCLEARING_FEE As Global.System.Data.DataColumn
            
            Private columnGST_CLEARING_FEES As Global.System.Data.DataColumn
            
            Private columnINTEREST_AMT_ACCRUED As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor runs first so that the table exists before the name is set
                ' and the columns are defined.
                MyBase.New
                ' The name is set before InitClass runs. This literal must match the TableName
                ' that the enclosing dataset uses to find this table.
                Me.TableName = "sp_RENNOTIA_DailyTransaction"
                ' InitClass runs between BeginInit and EndInit, so the columns are defined as one
                ' initialization batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies settings from another table but does not call InitClass or
            ''' InitVars. The column fields therefore stay Nothing until InitVars runs. It reads
            ''' table.DataSet, so the source table must belong to a DataSet, or a
            ''' NullReferenceException is thrown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The value is set only when it differs from the DataSet's value. Otherwise it is
                ' left unset, and DataTable takes it from the DataSet the table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, the culture name, rather than by
                ' reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The Namespace is copied only when the source table overrides its DataSet's
                ' namespace, by the same rule as CaseSensitive and Locale.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison, because they are
                ' always set on the table itself.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization constructor. The base restores the columns and rows from
            ''' info, and then InitVars binds the fields. Without that call every ...Column property
            ''' of the restored table would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the cached field, so no name lookup happens on
            ''' access, and the result is only as current as the last InitVars call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Custody_A_CColumn() As Global.System.Data.DataColumn
                Get
                    ' The leading underscore matches the field name, which InitVars binds to the
                    ' column named "Custody A/C".
                    Return Me._columnCustody_A_C
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property No_of_SharesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNo_of_Shares
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Trade_DateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrade_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sett_DateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSett_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRICE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Net_Sett_AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNet_Sett_Amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Non_BillableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNon_Billable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Global_AgentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGlobal_Agent
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Buyer___SellerColumn() As Global.System.Data.DataColumn
                Get
                    ' This property reaches the column named "Buyer / Seller" through the field
                    ' that InitVars binds.
                    Return Me._columnBuyer___Seller
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Clearing_BrokerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearing_Broker
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PSETColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPSET
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property STAMPDUTYColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSTAMPDUTY
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BROKERAGEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBROKERAGE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_BROKERAGEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST_BROKERAGE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CLEARING_FEEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCLEARING_FEE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_CLEARING_FEESColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST_CLEARING_FEES
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property INTEREST_AMT_ACCRUEDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnINTEREST_AMT_ACCRUED
                End Get
            End Property
            
            ''' <summary>
            ''' Count is Rows.Count and includes rows in every state that the Rows collection holds,
            ''' such as rows marked deleted. Browsable(false) hides it from designer property grids.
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
            ''' The index is zero-based. The cast assumes that every row in Rows is the typed row,
            ''' which holds for rows created through this table's NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RENNOTIA_DailyTransactionRow
                Get
                    ' The index is positional in the Rows collection. An out-of-range index throws
                    ' instead of returning Nothing.
                    Return CType(Me.Rows(index),sp_RENNOTIA_DailyTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of these four events receive the typed row rather than a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanging As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanged As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleting As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleted As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table.
            ''' Rows.Add throws when the row belongs to another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameter types decide the conversions. Trade_Date and Sett_Date are strings,
            ''' PRICE is Double, and the GST fees and INTEREST_AMT_ACCRUED are Integer. Under Option
            ''' Strict Off a caller passing 12.5 for GST_BROKERAGE gets 12, because VB rounds half
            ''' to even when narrowing to Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RENNOTIA_DailyTransactionRow(ByVal Type As String, ByVal _Custody_A_C As String, ByVal RefNo As String, ByVal ISIN As String, ByVal No_of_Shares As Decimal, ByVal Trade_Date As String, ByVal Sett_Date As String, ByVal PRICE As Double, ByVal Net_Sett_Amount As Decimal, ByVal Non_Billable As String, ByVal Global_Agent As String, ByVal _Buyer___Seller As String, ByVal Clearing_Broker As String, ByVal PSET As String, ByVal STAMPDUTY As Decimal, ByVal BROKERAGE As Decimal, ByVal GST_BROKERAGE As Integer, ByVal CLEARING_FEE As Decimal, ByVal GST_CLEARING_FEES As Integer, ByVal INTEREST_AMT_ACCRUED As Integer) As sp_RENNOTIA_DailyTransactionRow
                ' NewRow gives a detached row with this table's schema. The cast relies on the
                ' table producing the typed row class.
                Dim rowsp_RENNOTIA_DailyTransactionRow As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
                ' The order runs Type through INTEREST_AMT_ACCRUED and must follow the column
                ' definitions exactly. Inserting or reordering a parameter silently shifts every
                ' later value into the wrong column.
                Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
                ' Assigning ItemArray converts each value to its column's type. A value that
                ' cannot be converted throws here, before the row is added, so the table is left
                ' unchanged.
                rowsp_RENNOTIA_DailyTransactionRow.ItemArray = columnValuesArray
                ' The row is added to this table before being returned. The caller receives a row
                ' that is already attached.
                Me.Rows.Add(rowsp_RENNOTIA_DailyTransactionRow)
                Return rowsp_RENNOTIA_DailyTransactionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema through CreateInstance but not the typed column
                ' fields. InitVars rebinds them so the clone's ...Column properties work.
                Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
                ' The base clone is cast back to this class. That works only because
                ' CreateInstance returns this type.
                cln.InitVars
                ' The clone shares no rows with the original, and its column fields point to its
                ' own columns, not to this table's.
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy operations call CreateInstance. Returning a plain
                ' DataTable here would make the cast in Clone fail.
                Return New sp_RENNOTIA_DailyTransactionDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars looks up each column by its exact name. A name that is not found makes
            ''' DataColumnCollection return Nothing, so the matching field and property become
            ''' Nothing instead of raising an error. Clone and the deserialization constructor call
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A column named only "Type" makes this field and the Add parameter of the same
                ' name refer to the column, not to any .NET type.
                Me.columnType = MyBase.Columns("Type")
                ' The leading underscore in this field and in _columnBuyer___Seller comes from the
                ' slash and spaces in the column name.
                Me._columnCustody_A_C = MyBase.Columns("Custody A/C")
                Me.columnRefNo = MyBase.Columns("RefNo")
                Me.columnISIN = MyBase.Columns("ISIN")
                ' Names with spaces are looked up as written. Their fields and properties replace
                ' each space with an underscore, so "No of Shares" becomes columnNo_of_Shares.
                Me.columnNo_of_Shares = MyBase.Columns("No of Shares")
                Me.columnTrade_Date = MyBase.Columns("Trade Date")
                Me.columnSett_Date = MyBase.Columns("Sett Date")
                Me.columnPRICE = MyBase.Columns("PRICE")
                Me.columnNet_Sett_Amount = MyBase.Columns("Net Sett Amount")
                Me.columnNon_Billable = MyBase.Columns("Non Billable")
                Me.columnGlobal_Agent = MyBase.Columns("Global Agent")
                ' The literal includes the spaces around the slash. "Buyer/Seller" without spaces
                ' would not be found and would leave the field Nothing.
                Me._columnBuyer___Seller = MyBase.Columns("Buyer / Seller")
                Me.columnClearing_Broker = MyBase.Columns("Clearing Broker")
                Me.columnPSET = MyBase.Columns("PSET")
                Me.columnSTAMPDUTY = MyBase.Columns("STAMPDUTY")
                Me.columnBROKERAGE = MyBase.Columns("BROKERAGE")
                ' The spaced name "GST BROKERAGE" maps to the field columnGST_BROKERAGE and to the
                ' GST_BROKERAGE parameter of the Add overload.
                Me.columnGST_BROKERAGE = MyBase.Columns("GST BROKERAGE")
                Me.columnCLEARING_FEE = MyBase.Columns("CLEARING FEE")
                Me.columnGST_CLEARING_FEES = MyBase.Columns("GST CLEARING FEES")
                ' INTEREST_AMT_ACCRUED is the one multi-word name here that already uses
                ' underscores, so the field name repeats it unchanged.
                Me.columnINTEREST_AMT_ACCRUED = MyBase.Columns("INTEREST_AMT_ACCRUED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
