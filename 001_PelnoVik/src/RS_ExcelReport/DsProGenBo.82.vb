' Builds the XML schema for the sp_CYSATIX_DailyPosition table and defines most of the typed
' sp_RENNOTIA_DailyTransaction table, both nested inside the DsProGenBo DataSet.
' GetTypedTableSchema produces a complex type that accepts open content plus one diffgram element,
' tagged with the DataSet namespace and table type name. It also registers the DataSet schema in
' the caller's schema set unless an identical copy is already there. The transaction table's
' constructors name the table or copy settings from another table. InitVars binds each typed
' column field by exact column name and must run again after deserialization or cloning. Rows are
' added either as ready-made rows or from twenty values written into ItemArray in column order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns a complex type describing the table for XML serialization and, as a side
            ''' effect, makes sure the caller's schema set xs contains the DataSet schema exactly
            ''' once. The returned type is the same object whether the schema was added or found
            ''' already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo instance is needed only to read its Namespace and its
                ' serializable schema. No data from it reaches the result.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' with no upper bound. Lax processing validates those elements where a schema for
                ' them is known and skips them where it is not.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs at least one diffgram element. MaxOccurs is left at
                ' the XmlSchemaAny default of 1, so exactly one is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a document that gives any other namespace
                ' or table type name fails validation against this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is compared by content below rather than by reference,
                ' because the set may hold a separately built but equal schema object.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already has schemas under the same
                ' target namespace. Otherwise the schema is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written into it, so bytes
                            ' from a longer earlier candidate cannot remain and distort the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match without reading any bytes. For
                            ' example, a 120-byte s1 against a 118-byte candidate skips straight
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has an empty body: all the work happens in the ReadByte
                                ' calls, which advance both streams in step. The loop stops at the
                                ' end of s1 or at the first byte pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The set already
                                ' holds an equal schema, so the type is returned without adding a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return inside the loop as well as on
                        ' normal exit and exceptions, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. Adding the schema
                ' lets the wildcards and fixed namespace above resolve against it.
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
            ''' The table name is set before BeginInit, and InitClass runs between BeginInit and
            ''' EndInit.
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
            ''' Copies table-level settings, not columns or rows, from an existing table.
            ''' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ''' owning DataSet's values, so matching settings keep following the DataSet. The table
            ''' must belong to a DataSet, because table.DataSet is read directly and a table with no
            ''' DataSet makes these comparisons throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names rather than by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from serialized data. InitVars must then
            ''' rebind the typed column fields, or every column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field that InitVars binds by name, so it reflects
            ''' whichever DataColumn of that name the table held at the last InitVars call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by the column named "Custody A/C". The name contains a space and a slash, so
            ''' the property name differs from the column name.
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
            
            ''' <summary>
            ''' The row-adding overload takes Trade_Date and Sett_Date as String values, not as
            ''' dates.
            ''' </summary>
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
            
            ''' <summary>
            ''' PRICE is passed as Double in the row-adding overload, while the amount columns there
            ''' take Decimal.
            ''' </summary>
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
            ''' Backed by the column named "Buyer / Seller".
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
            
            ''' <summary>
            ''' The row-adding overload passes GST_BROKERAGE as Integer, as it does
            ''' GST_CLEARING_FEES and INTEREST_AMT_ACCRUED.
            ''' </summary>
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
            ''' Count is simply the number of rows in Rows, including rows marked deleted but not
            ''' yet accepted. Browsable(false) hides it from designer property grids.
            ''' </summary>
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RENNOTIA_DailyTransactionRow
                Get
                    ' An index outside 0 to Count-1 throws. The cast throws if the row at that
                    ' position is not an sp_RENNOTIA_DailyTransactionRow.
                    Return CType(Me.Rows(index),sp_RENNOTIA_DailyTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler type.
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
            ''' Adds a row that was created beforehand, typically through NewRow on this table.
            ''' Rows.Add throws if the row already belongs to this table or to another table, or if
            ''' it breaks a constraint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RENNOTIA_DailyTransactionRow( _
                        ByVal Type As String,  _
                        ByVal _Custody_A_C As String,  _
                        ByVal RefNo As String,  _
                        ByVal ISIN As String,  _
                        ByVal No_of_Shares As Decimal,  _
                        ByVal Trade_Date As String,  _
                        ByVal Sett_Date As String,  _
                        ByVal PRICE As Double,  _
                        ByVal Net_Sett_Amount As Decimal,  _
                        ByVal Non_Billable As String,  _
                        ByVal Global_Agent As String,  _
                        ByVal _Buyer___Seller As String,  _
                        ByVal Clearing_Broker As String,  _
                        ByVal PSET As String,  _
                        ByVal STAMPDUTY As Decimal,  _
                        ByVal BROKERAGE As Decimal,  _
                        ByVal GST_BROKERAGE As Integer,  _
                        ByVal CLEARING_FEE As Decimal,  _
                        ByVal GST_CLEARING_FEES As Integer,  _
                        ByVal INTEREST_AMT_ACCRUED As Integer) As sp_RENNOTIA_DailyTransactionRow
                ' NewRow gives a detached row with this table's columns. The cast throws if that
                ' row is not an sp_RENNOTIA_DailyTransactionRow.
                Dim rowsp_RENNOTIA_DailyTransactionRow As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
                ' ItemArray assigns by position, so this array order must match the column order
                ' exactly. For example, No_of_Shares is the fifth value and lands in the fifth
                ' column. If the order drifts, values go into the wrong columns or fail type
                ' conversion. An array longer than the column count makes the assignment throw.
                Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
                rowsp_RENNOTIA_DailyTransactionRow.ItemArray = columnValuesArray
                ' The row is added only after all twenty values are set, so constraints are
                ' checked against the complete row.
                Me.Rows.Add(rowsp_RENNOTIA_DailyTransactionRow)
                ' The returned row is the instance now in Rows, so changes made to it later act
                ' directly on the table.
                Return rowsp_RENNOTIA_DailyTransactionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding CreateInstance makes base operations such as Clone produce this typed
                ' table rather than a plain DataTable.
                Return New sp_RENNOTIA_DailyTransactionDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its exact name, including spaces and slashes. A name that
            ''' does not match leaves its field Nothing, because the string indexer returns Nothing
            ''' for an unknown column. INTEREST_AMT_ACCRUED keeps its underscores, while the other
            ''' multi-word names use spaces.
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
                Me.columnINTEREST_AMT_ACCRUED = MyBase.Columns("INTEREST_AMT_ACCRUED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
