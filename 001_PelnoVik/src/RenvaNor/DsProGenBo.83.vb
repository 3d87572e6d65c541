' Defines two typed DataTable classes nested in the DsProGenBo DataSet. The first supplies an XML
' schema type for its table. The second defines the sp_RENNOTIA_DailyTransaction table, with typed
' column accessors, indexed row access, row events and typed add methods. Each typed column
' property returns a field that InitVars binds by column name, and both the serialization
' constructor and Clone call InitVars only after the base class has produced the columns. Rows can
' be added as prepared typed rows or built from twenty values written by position through
' ItemArray, so the parameter order has to match the table's column order. The schema method adds
' the DataSet schema to the caller's XmlSchemaSet unless a byte-identical schema with the same
' target namespace is already there.
Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns a complex type describing this table for XML serialization: an optional,
            ''' repeatable block of XML Schema elements followed by one diffgram element, plus fixed
            ''' namespace and tableTypeName attributes. As a side effect it ensures the DataSet's
            ''' own schema is in xs, adding it at most once per identical serialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created here only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first particle accepts any number of elements from the XML Schema namespace:
                ' MinOccurs 0, and MaxOccurs Decimal.MaxValue, which stands for unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires the diffgram element, and MaxOccurs keeps its
                ' default of 1. Lax processing on both particles validates content only where a
                ' matching declaration is available.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the DataSet's namespace, so a document using this type must carry that
                ' exact namespace value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The serialized form of this schema is compared below against any schemas already
                ' registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is only needed when xs already has schemas for this target
                ' namespace; otherwise execution goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the DataSet schema, serialized once; s2 is reused for each
                    ' candidate schema already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears bytes left from the previous candidate, which
                            ' would otherwise inflate its length and corrupt the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so schemas of different sizes are
                            ' rejected without a byte scan. For example, 500 bytes against 512
                            ' moves straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' mismatch or at the end of s1. A mismatch at the 38th byte of 500
                                ' leaves s1.Position at 38, which is not equal to 500, so that
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, and two empty
                                ' serializations also match this way. The schema is then already
                                ' registered, so the type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns from inside the loop
                        ' or falls through to the Add.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none is byte-identical, so
                ' xs can end up holding several schemas that share one target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            ''' <summary>
            ''' Creates an empty table named sp_RENNOTIA_DailyTransaction, running InitClass between
            ''' BeginInit and EndInit so that its setup is treated as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RENNOTIA_DailyTransaction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a typed table that takes its settings from an existing table. The name,
            ''' prefix and minimum capacity are always copied. CaseSensitive, Locale and Namespace
            ''' are copied only when the source overrides its DataSet's value, so matching values
            ''' are not pinned on this table. No columns or rows are copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings rather than as objects.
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
            ''' On deserialization the base constructor restores the columns from info. InitVars
            ''' then binds the typed column fields to those columns, because the parameterless
            ''' constructor does not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field bound in InitVars. It is Nothing if InitVars
            ''' has not run or found no column with that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            ''' <summary>
            ''' The underscores in this name and its field stand in for the space and slash of the
            ''' column name "Custody A/C".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Custody_A_CColumn() As Global.System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' Here the underscores stand in for the spaces and slash of the column name "Buyer /
            ''' Seller".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Buyer___SellerColumn() As Global.System.Data.DataColumn
                Get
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
            ''' Hidden from designers by Browsable(False). It reports Rows.Count, which includes
            ''' rows marked deleted that have not yet been removed by accepting changes.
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
            ''' Default property, so table(i) returns row i cast to the typed row class. An index
            ''' outside 0 to Count - 1 makes the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RENNOTIA_DailyTransactionRow
                Get
                    Return CType(Me.Rows(index),sp_RENNOTIA_DailyTransactionRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanging As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanged As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleting As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleted As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already created by this table, typically through NewRow. Rows.Add throws
            ''' if the row belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller can keep
            ''' working with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RENNOTIA_DailyTransactionRow(ByVal Type As String, ByVal _Custody_A_C As String, ByVal RefNo As String, ByVal ISIN As String, ByVal No_of_Shares As Decimal, ByVal Trade_Date As String, ByVal Sett_Date As String, ByVal PRICE As Double, ByVal Net_Sett_Amount As Decimal, ByVal Non_Billable As String, ByVal Global_Agent As String, ByVal _Buyer___Seller As String, ByVal Clearing_Broker As String, ByVal PSET As String, ByVal STAMPDUTY As Decimal, ByVal BROKERAGE As Decimal, ByVal GST_BROKERAGE As Integer, ByVal CLEARING_FEE As Decimal, ByVal GST_CLEARING_FEES As Integer, ByVal INTEREST_AMT_ACCRUED As Integer) As sp_RENNOTIA_DailyTransactionRow
                Dim rowsp_RENNOTIA_DailyTransactionRow As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
                ' Values are placed by position, so this array must follow the table's column
                ' order: the first value goes to Type and the twentieth to INTEREST_AMT_ACCRUED.
                ' Reordering the parameters or the columns moves values into other columns, or
                ' makes the conversion fail where the types differ.
                Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
                ' Each value is converted to its column's DataType on assignment. A value that
                ' cannot be converted, such as non-numeric text for a Decimal column, throws
                ' before the row is added.
                rowsp_RENNOTIA_DailyTransactionRow.ItemArray = columnValuesArray
                ' Adding the row enforces the table's constraints, so a violation throws here and
                ' leaves the row out of the table.
                Me.Rows.Add(rowsp_RENNOTIA_DailyTransactionRow)
                Return rowsp_RENNOTIA_DailyTransactionRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance and copies the structure,
            ''' without the rows. InitVars then binds the copy's column fields by name, so the
            ''' copy's typed properties return its own columns rather than those of this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create an instance of this typed class instead of
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RENNOTIA_DailyTransactionDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field by looking up the column name as stored in the table, where
            ''' names can contain spaces and slashes. A name that is not found leaves its field
            ''' Nothing, because the name indexer returns Nothing instead of throwing. It has to run
            ''' after the columns exist and again whenever the columns are rebuilt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnType = MyBase.Columns("Type")
                Me._columnCustody_A_C = MyBase.Columns("Custody A/C")
                Me.columnRefNo = MyBase.Columns("RefNo")
                Me.columnISIN = MyBase.Columns("ISIN")
                Me.columnNo_of_Shares = MyBase.Columns("No of Shares")
                Me.columnTrade_Date = MyBase.Columns("Trade Date")
                Me.columnSett_Date = MyBase.Columns("Sett Date")
                Me.columnPRICE = MyBase.Columns("PRICE")
                Me.columnNet_Sett_Amount = MyBase.Columns("Net Sett Amount")
                Me.columnNon_Billable = MyBase.Columns("Non Billable")
                Me.columnGlobal_Agent = MyBase.Columns("Global Agent")
                Me._columnBuyer___Seller = MyBase.Columns("Buyer / Seller")
                Me.columnClearing_Broker = MyBase.Columns("Clearing Broker")
                Me.columnPSET = MyBase.Columns("PSET")
                Me.columnSTAMPDUTY = MyBase.Columns("STAMPDUTY")
                Me.columnBROKERAGE = MyBase.Columns("BROKERAGE")
                Me.columnGST_BROKERAGE = MyBase.Columns("GST BROKERAGE")
                Me.columnCLEARING_FEE = MyBase.Columns("CLEARING FEE")
                Me.columnGST_CLEARING_FEES = MyBase.Columns("GST CLEARING FEES")
                ' Unlike the others, this column name keeps underscores, so the lookup uses
                ' "INTEREST_AMT_ACCRUED" exactly as written.
                Me.columnINTEREST_AMT_ACCRUED = MyBase.Columns("INTEREST_AMT_ACCRUED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
