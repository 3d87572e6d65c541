' Part of a typed DataSet. It finishes one table class with typed delete events, row removal and
' an XML schema hook, then defines a second typed table whose fifteen strongly typed columns
' describe fee accrual settings. InitClass builds that table's columns, primary key and column
' limits when the table is constructed. InitVars looks the same columns up again by name after
' cloning or deserialization, so the cached column fields match the columns the table actually
' holds. Rows enter through the Add overloads, which rely on the column order set in InitClass,
' and FindBy looks rows up through the four-column primary key. The schema hook adds the DataSet's
' schema to a caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOBankAccountCalsavoSqlDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)
            
            ''' <summary>
            ''' Runs after the base table has removed the row. Calling MyBase first lets the untyped
            ''' RowDeleted event and any internal bookkeeping finish before the typed event fires,
            ''' and the typed event carries the same action as the original arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The event's backing field is Nothing while no handler is attached, so the typed
                ' event arguments are only built when someone is listening.
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowDeleted(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers of the typed event still see the
            ''' row's current values. The base handler runs first, as in OnRowDeleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowDeleting(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the table entirely rather than marking
            ''' it Deleted, so no deleted version remains for a later update pass to send anywhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for the table. It is a sequence of any number of XML
            ''' Schema elements followed by one diffgram element, with fixed attributes naming the
            ''' DataSet namespace and the table type. As a side effect, it makes sure the whole
            ''' DataSet schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or more schema elements.
                ' Lax processing validates them only where a matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is read from a new DataSet instance, so it always equals the
                ' namespace the DataSet class assigns itself.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOBankAccountCalsavoSqlDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema of the entire DataSet, not just this table. It is registered
                ' once per target namespace unless an identical copy is already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is only needed when the set already holds schemas under this
                ' target namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each stored candidate is
                        ' then serialized into s2, which is emptied with SetLength(0) before each
                        ' reuse.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte-by-byte scan for candidates
                            ' that cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass until a mismatch or the
                                ' end of s1. For example, if two 10-byte schemas differ at the
                                ' third byte, the loop stops with s1.Position at 3. If they match
                                ' throughout, it stops at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the schema
                                ' is already registered. Returning early avoids adding a duplicate
                                ' to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path out of the
                        ' Try, including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema is registered under the namespace, or when none of the
                ' registered ones matches byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualCalsavoDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualCalsavoRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn created by InitClass or found by InitVars.
            ''' The typed column properties return these fields, and they stay Nothing until one of
            ''' those two methods has run.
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
            ''' The table name is set before InitClass so the columns and constraint are created on
            ''' a table that is already named. BeginInit and EndInit bracket the schema setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table. CaseSensitive, Locale
            ''' and Namespace are copied only when they differ from the owning DataSet's values, so
            ''' otherwise this table keeps following the DataSet. The source table must belong to a
            ''' DataSet, because table.DataSet is dereferenced without a check. This constructor
            ''' calls neither InitClass nor InitVars, so the column fields stay Nothing here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two separately created cultures
                ' with the same name count as equal.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the column fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties give code direct DataColumn references for typed access,
            ''' expressions or constraints, without looking columns up by string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeCalcMethodColumn() As DataColumn
                Get
                    Return Me.columnFeeCalcMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseValueColumn() As DataColumn
                Get
                    Return Me.columnBaseValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleCodeColumn() As DataColumn
                Get
                    Return Me.columnqSettleCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FormulaColumn() As DataColumn
                Get
                    Return Me.columnFormula
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FormulaFieldColumn() As DataColumn
                Get
                    Return Me.columnFormulaField
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LeapYearMethodColumn() As DataColumn
                Get
                    Return Me.columnLeapYearMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As DataColumn
                Get
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that are still held in the collection, so
            ''' this can exceed the number of live rows. Browsable(false) hides it from designer
            ''' property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based and must be less than Count; otherwise the underlying
            ''' collection throws. The result is cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualCalsavoRow
                Get
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events use the typed handler, so subscribers receive a
            ''' LorvoVexFeeAccrualCalsavoRow instead of a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowChanging As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowChanged As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowDeleting As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualCalsavoRowDeleted As LorvoVexFeeAccrualCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table.
            ''' Adding it checks the primary key and non-null rules, so a duplicate key or a missing
            ''' value fails here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualCalsavoRow(ByVal row As LorvoVexFeeAccrualCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed by position, so the parameter order must match the column
            ''' order set in InitClass. For example, CloseCycle is the ninth value and lands in the
            ''' Short column at index 8.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualCalsavoRow(ByVal qFundCode As String, ByVal qFeeType As String, ByVal FeeCalcMethod As String, ByVal BaseValue As String, ByVal AssetClass As String, ByVal qSettleCode As String, ByVal Formula As String, ByVal FormulaField As String, ByVal CloseCycle As Short, ByVal Frequency As String, ByVal LeapYearMethod As String, ByVal qCurrencyCode As String, ByVal qIndexBenchmark As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexFeeAccrualCalsavoRow
                Dim rowLorvoVexFeeAccrualCalsavoRow As LorvoVexFeeAccrualCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qFeeType, FeeCalcMethod, BaseValue, AssetClass, qSettleCode, Formula, FormulaField, CloseCycle, Frequency, LeapYearMethod, qCurrencyCode, qIndexBenchmark, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column. A string longer than
                ' that column's MaxLength is rejected before the row is added.
                rowLorvoVexFeeAccrualCalsavoRow.ItemArray = columnValuesArray
                ' The new row is added in the Added state. A second row with the same fund code,
                ' fee type, base value and currency code is rejected here by the primary-key
                ' constraint.
                Me.Rows.Add(rowLorvoVexFeeAccrualCalsavoRow)
                Return rowLorvoVexFeeAccrualCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find uses the primary key set by the constraint in InitClass, so the values
            ''' must follow the key order: qFundCode, qFeeType, BaseValue, qCurrencyCode. This
            ''' differs from the column order, where BaseValue comes fourth. It returns Nothing when
            ''' no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqFeeTypeBaseValueqCurrencyCode(ByVal qFundCode As String, ByVal qFeeType As String, ByVal BaseValue As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundCode, qFeeType, BaseValue, qCurrencyCode}),LorvoVexFeeAccrualCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure but not the rows, and creates the new table
            ''' through CreateInstance, so the typed cast succeeds. InitVars then points the clone's
            ''' column fields at the clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexFeeAccrualCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overriding this makes DataTable operations that create a new instance, such as
            ''' Clone, produce this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexFeeAccrualCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name, and DataColumnCollection returns Nothing for a name
            ''' it does not hold. Renaming a column in InitClass without changing it here leaves
            ''' that field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' Every column is created with MappingType.Element, so each value is written as a
            ''' child XML element rather than an attribute. A null expression means all fifteen
            ''' columns hold stored values, not computed ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their positions, which
                ' AddLorvoVexFeeAccrualCalsavoRow relies on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnFeeCalcMethod = New DataColumn("FeeCalcMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeCalcMethod)
                Me.columnBaseValue = New DataColumn("BaseValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseValue)
                Me.columnAssetClass = New DataColumn("AssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetClass)
                Me.columnqSettleCode = New DataColumn("qSettleCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleCode)
                Me.columnFormula = New DataColumn("Formula", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFormula)
                Me.columnFormulaField = New DataColumn("FormulaField", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFormulaField)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnFrequency = New DataColumn("Frequency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnLeapYearMethod = New DataColumn("LeapYearMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLeapYearMethod)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqIndexBenchmark = New DataColumn("qIndexBenchmark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key on fund code, fee
                ' type, base value and currency code. Two rows that agree on all four values
                ' cannot coexist, while rows that differ in any one of them can.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqFeeType, Me.columnBaseValue, Me.columnqCurrencyCode}, true))
                ' Every column disallows DBNull, so each of the fifteen values passed to the Add
                ' overload must be supplied.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits only the string columns. For example, a 16-character qFundCode
                ' is rejected when assigned, because the limit is 15.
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
                ' 2147483647 is Integer.MaxValue, which in practice leaves Formula and
                ' FormulaField without a length limit.
                Me.columnFormula.MaxLength = 2147483647
                Me.columnFormulaField.AllowDBNull = false
                Me.columnFormulaField.MaxLength = 2147483647
                ' CloseCycle is a Short column, so it takes no MaxLength. Its values are bounded
                ' only by the Short range of -32768 to 32767.
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnFrequency.AllowDBNull = false
                Me.columnFrequency.MaxLength = 2
                Me.columnLeapYearMethod.AllowDBNull = false
                Me.columnLeapYearMethod.MaxLength = 3
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqIndexBenchmark.AllowDBNull = false
                Me.columnqIndexBenchmark.MaxLength = 20
                ' KeyInDate is a Date column, so it also has no length limit and only has to be
                ' present.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
