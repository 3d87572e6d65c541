' Defines part of a typed DataSet with two tables. For the bank account table it raises typed
' row-deletion events, removes rows, and supplies the XML schema type used when the table is
' serialized on its own. For the fee accrual table it defines fifteen columns, typed accessors,
' ways to add and find rows, cloning, and schema setup. The public constructor creates the columns
' and constraints through InitClass. Clone and the deserialization constructor instead rebind the
' cached column fields by name through InitVars. Every fee accrual column is non-null, and four of
' them form the primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOBankAccountCalsavoSqlDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)
            
            ''' <summary>
            ''' Calls the base handler first so DataTable's own processing and its untyped
            ''' RowDeleted event run before the typed event. The typed event carries e.Row cast to
            ''' the typed row, with the same action value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The generated backing field for the event is Nothing while no handler is
                ' attached, so the typed event arguments are only built when someone is listening.
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers of the typed Deleting event still
            ''' see the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection rather than marking it Deleted. As a
            ''' result, no pending deletion is left for this row in the table's change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table when it is serialized alone. The sequence
            ''' allows any number of inline XSD elements, followed by one required diffgram element.
            ''' Two fixed attributes record the dataset namespace and the table type name. The
            ''' dataset's own schema is added to xs unless an identical schema is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only for its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which is where an inline schema would sit.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoSqlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is compared with those already registered under the same target
                ' namespace, so the same definition is not added twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema serialized once. s2 is refilled for each
                    ' candidate schema and compared against it.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so bytes from the previous candidate cannot affect this
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first differing byte. For example, with two 10-byte streams
                                ' that are identical, the loop ends at position 10 and the match
                                ' is accepted. If byte 3 differs, s1 stops at position 4 and this
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                
                                Loop
                                ' Only a full pass through s1 means every byte matched. In that
                                ' case the existing schema is reused and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the method returns early
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent, or when no registered schema under it
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualCalsavoDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualCalsavoRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when a new table is built, and again by
            ''' InitVars after cloning or deserialization. The Column properties below return these
            ''' fields.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqFeeType As DataColumn
            
            Private columnFeeCalcMethod As DataColumn
            
            Private columnBaseValue As DataColumn
            
            Private columnAssetClass As DataColumn
            
            Private columnqSettleCode As DataColumn
            
            Private columnFormula As DataColumn
            
            Private columnFormulaField As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnFrequency As DataColumn
            
            Private columnLeapYearMethod As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqIndexBenchmark As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table name is set before the columns are created. BeginInit and EndInit bracket
            ''' the column and constraint setup in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
            ''' Namespace are copied only where the source differs from its own dataset, so settings
            ''' the source inherits from its dataset stay inherited here. The source table must
            ''' belong to a DataSet, because its DataSet properties are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data. InitVars then
            ''' rebinds the cached fields by name; InitClass is not called because the columns
            ''' already exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeCalcMethodColumn() As DataColumn
                Get
                    Return Me.columnFeeCalcMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseValueColumn() As DataColumn
                Get
                    Return Me.columnBaseValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleCodeColumn() As DataColumn
                Get
                    Return Me.columnqSettleCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FormulaColumn() As DataColumn
                Get
                    Return Me.columnFormula
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FormulaFieldColumn() As DataColumn
                Get
                    Return Me.columnFormulaField
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LeapYearMethodColumn() As DataColumn
                Get
                    Return Me.columnLeapYearMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As DataColumn
                Get
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast relies on every row in this table being a LorvoVexFeeAccrualCalsavoRow. An
            ''' index outside the range of Rows throws from the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualCalsavoRow
                Get
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualCalsavoRow)
                End Get
            End Property
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowChanging As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowChanged As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowDeleting As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowDeleted As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and should come from this table's NewRow. Null and
            ''' uniqueness checks apply when Rows.Add runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualCalsavoRow(ByVal row As LorvoVexFeeAccrualCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Every column rejects nulls, and the four
            ''' key columns must be unique. For example, a second call with the same fund code, fee
            ''' type, base value and currency code fails when the row is added, even if the other
            ''' values differ.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualCalsavoRow( _
                        ByVal qFundCode As String,  _
                        ByVal qFeeType As String,  _
                        ByVal FeeCalcMethod As String,  _
                        ByVal BaseValue As String,  _
                        ByVal AssetClass As String,  _
                        ByVal qSettleCode As String,  _
                        ByVal Formula As String,  _
                        ByVal FormulaField As String,  _
                        ByVal CloseCycle As Short,  _
                        ByVal Frequency As String,  _
                        ByVal LeapYearMethod As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal qIndexBenchmark As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualCalsavoRow
                Dim rowLorvoVexFeeAccrualCalsavoRow As LorvoVexFeeAccrualCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualCalsavoRow)
                ' The array positions must follow the column order in InitClass: CloseCycle is
                ' ninth and KeyInDate is fourteenth. Reordering either the array or the columns
                ' would put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qFeeType, FeeCalcMethod, BaseValue, AssetClass, qSettleCode, Formula, FormulaField, CloseCycle, Frequency, LeapYearMethod, qCurrencyCode, qIndexBenchmark, KeyInDate, KeyInBy}
                ' Values are assigned before the row joins the table. A string longer than its
                ' column's MaxLength, or a value that cannot convert to the column type, is
                ' rejected at this step.
                rowLorvoVexFeeAccrualCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexFeeAccrualCalsavoRow)
                Return rowLorvoVexFeeAccrualCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key that the unique constraint in InitClass sets. The
            ''' values must be given in key order: fund code, fee type, base value, then currency
            ''' code. Nothing is returned when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqFeeTypeBaseValueqCurrencyCode(ByVal qFundCode As String, ByVal qFeeType As String, ByVal BaseValue As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualCalsavoRow
                ' The values are passed as an object array because the key spans four columns.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qFeeType, BaseValue, qCurrencyCode}),LorvoVexFeeAccrualCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure without rows. InitVars then points the cached
            ''' fields of the clone at the clone's own columns, so its Column properties do not
            ''' refer to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexFeeAccrualCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed class rather than a plain DataTable,
            ''' which the cast in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexFeeAccrualCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A name that does not match a column in InitClass
            ''' leaves its field Nothing, so any rename must be made in both places.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
                Me.columnBaseValue = MyBase.Columns("BaseValue")
                Me.columnAssetClass = MyBase.Columns("AssetClass")
                Me.columnqSettleCode = MyBase.Columns("qSettleCode")
                Me.columnFormula = MyBase.Columns("Formula")
                Me.columnFormulaField = MyBase.Columns("FormulaField")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnLeapYearMethod = MyBase.Columns("LeapYearMethod")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and that order defines the ItemArray positions
                ' used by the value-based Add overload.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnFeeCalcMethod = New DataColumn("FeeCalcMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeCalcMethod)
                Me.columnBaseValue = New DataColumn("BaseValue", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseValue)
                Me.columnAssetClass = New DataColumn("AssetClass", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetClass)
                Me.columnqSettleCode = New DataColumn("qSettleCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleCode)
                Me.columnFormula = New DataColumn("Formula", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFormula)
                Me.columnFormulaField = New DataColumn("FormulaField", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFormulaField)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnFrequency = New DataColumn("Frequency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnLeapYearMethod = New DataColumn("LeapYearMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLeapYearMethod)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqIndexBenchmark = New DataColumn("qIndexBenchmark", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this four-column unique constraint the table's primary key,
                ' which FindByqFundCodeqFeeTypeBaseValueqCurrencyCode searches.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqFeeType, Me.columnBaseValue, Me.columnqCurrencyCode}, true))
                ' AllowDBNull is False on every column. A row from NewRow that is added without
                ' setting all fifteen values therefore fails when it is added to the table.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.MaxLength = 20
                Me.columnFeeCalcMethod.AllowDBNull = false
                Me.columnFeeCalcMethod.MaxLength = 3
                Me.columnBaseValue.AllowDBNull = false
                Me.columnBaseValue.MaxLength = 25
                Me.columnAssetClass.AllowDBNull = false
                Me.columnAssetClass.MaxLength = 200
                Me.columnqSettleCode.AllowDBNull = false
                Me.columnqSettleCode.MaxLength = 5
                Me.columnFormula.AllowDBNull = false
                ' Integer.MaxValue places no practical length limit on Formula and FormulaField.
                Me.columnFormula.MaxLength = 2147483647
                Me.columnFormulaField.AllowDBNull = false
                Me.columnFormulaField.MaxLength = 2147483647
                ' CloseCycle has no MaxLength because it holds Short values, limited to the range
                ' -32768 to 32767.
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnFrequency.AllowDBNull = false
                Me.columnFrequency.MaxLength = 2
                Me.columnLeapYearMethod.AllowDBNull = false
                Me.columnLeapYearMethod.MaxLength = 3
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqIndexBenchmark.AllowDBNull = false
                Me.columnqIndexBenchmark.MaxLength = 20
                ' KeyInDate is a Date column that must be set, since it also rejects nulls.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
