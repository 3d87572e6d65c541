' Defines typed tables for fee accrual data in a DataSet: one table removes rows and builds an XML
' schema type for itself, and the other holds month-end fee history keyed by date and fund code.
' The history table's constructors set its name or copy settings. They then bind the column fields
' through InitVars, which Clone and the serialization constructor also call so the fields refer to
' the right instance's columns. GetTypedTableSchema describes the table as a schema type and adds
' the owning DataSet's schema to the caller's schema set unless a matching copy is found there.
' Adding a row from separate values goes through an ItemArray, whose order must follow the column
' order.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no pending delete is left for a later update; the row must belong to this table or
            ''' the call throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that stands for this table in an XML schema and registers
            ''' the DataSet's schema in xs; xs must not be Nothing, because it is used before
            ''' anything else is checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type's content is a sequence of two wildcards plus two fixed attributes; it
                ' lists no columns, because those are described by the DataSet schema that is
                ' added to xs below.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only for its namespace and its schema; no data
                ' from it is read.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' First wildcard: zero up to Decimal.MaxValue elements, which stands for an
                ' unbounded maximum, from the XML Schema namespace, so an inline schema may appear
                ' before the data; Lax validates them where a schema is known and skips them
                ' otherwise.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace; MaxOccurs
                ' keeps its default of one, so exactly one diffgram element is expected after the
                ' optional schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' FixedValue makes these attributes carry exactly the DataSet namespace and the
                ' table class name, so a reader can tell which typed table the XML describes and
                ' any other value fails validation.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateFeeAccrualPMEOMPmtJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is added to xs only when no equal copy is already
                ' registered under its target namespace, which keeps the same schema from being
                ' added twice when several tables are described.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory and compared as bytes, because two
                    ' separate XmlSchema objects are not compared by their content.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s1 holds the DataSet schema for the whole loop, while s2 is reused
                            ' for each candidate, so it is truncated before the next one is
                            ' written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter: with s1 at 900 bytes
                            ' and a candidate at 880, the candidate is skipped without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because the Write calls left them at
                                ' the end of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while their bytes agree and stops
                                ' at the first difference or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the type is returned
                                ' and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under this target namespace or when no candidate
                ' matched; the DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            
            ''' <summary>
            ''' BeginInit and EndInit wrap InitClass so that it runs as one DataTable initialization
            ''' phase after the table name has been set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its rows or columns.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its own DataSet, so matching settings stay inherited; table.DataSet must not be
            ''' Nothing or these comparisons throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names: a table set to en-GB inside an
                ' en-US DataSet gets its own Locale, while an en-US table inherits the DataSet's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they match the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base restores the table from info, and InitVars then
            ''' binds the column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns a field bound by InitVars; the field is Nothing until
            ''' InitVars has run, and it stays Nothing if the table has no column of that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEOMDate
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
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Rates are passed as Double to the Add overload while fee amounts are Decimal; the
            ''' same split holds for the trustee and performance fee columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeePayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeePayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeePayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeePayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeePayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeePayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTotalProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeTotalProfit
                End Get
            End Property
            
            ''' <summary>
            ''' The three pay-flag columns take String values in the Add overload, not Boolean, so
            ''' callers pass the flag text itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeePayFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeePayFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeePayFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeePayFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeePayFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeePayFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The tax columns take Decimal values like the fee amounts they sit beside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeTax
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of property grids; it mirrors Rows.Count, so for a
            ''' table with 3 rows the valid Item indexes are 0 to 2.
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
            ''' Casts the untyped row to the table's row class; an index outside 0 to Count - 1
            ''' makes Rows(index) throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler type, so one method signature can serve the
            ''' changing, changed, deleting and deleted notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanging As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanged As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow; Rows.Add throws if the row already
            ''' belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row from 19 values, adds it to the table and returns it, so the caller can
            ''' keep a reference without looking the row up again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal MngFeeRate As Double, ByVal MngFee As Decimal, ByVal MngFeePayDate As Date, ByVal TrusteeFee As Decimal, ByVal TrusteeFeeRate As Double, ByVal TrusteeFeePayDate As Date, ByVal PerfFee As Decimal, ByVal PerfFeeRate As Double, ByVal PerfFeePayDate As Date, ByVal PerfFeeTotalProfit As Decimal, ByVal MngFeePayFlag As String, ByVal TrusteeFeePayFlag As String, ByVal PerfFeePayFlag As String, ByVal MngFeeTax As Decimal, ByVal TrusteeFeeTax As Decimal, ByVal PerfFeeTax As Decimal) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
                Dim rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow = CType(Me.NewRow,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
                ' The array order must match the table's column order, because ItemArray assigns
                ' by position: EOMDate goes to column 0, qFundCode to 1 and PerfFeeTax to 18.
                ' Reordering the parameters or the columns alone shifts values silently, or throws
                ' once a type no longer converts.
                Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, MngFeeRate, MngFee, MngFeePayDate, TrusteeFee, TrusteeFeeRate, TrusteeFeePayDate, PerfFee, PerfFeeRate, PerfFeePayDate, PerfFeeTotalProfit, MngFeePayFlag, TrusteeFeePayFlag, PerfFeePayFlag, MngFeeTax, TrusteeFeeTax, PerfFeeTax}
                ' ItemArray is set while the row is still detached, so a value that cannot be
                ' converted throws before the table changes, and table constraints are checked
                ' only by Rows.Add.
                rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
                Return rowpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches by primary key, so the key must be EOMDate followed by qFundCode;
            ''' it returns Nothing when no row matches and throws MissingPrimaryKeyException if the
            ''' table has no key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
                Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance and copies the schema but not
            ''' the rows; InitVars then looks up the copy's columns by name so its fields refer to
            ''' the copy's columns and not to this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable = CType(MyBase.Clone,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name; a name missing from Columns gives Nothing for
            ''' that field without raising an error, so a renamed column shows up only when its
            ''' accessor's Nothing is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFee = MyBase.Columns("PerfFee")
                Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
                Me.columnPerfFeeTotalProfit = MyBase.Columns("PerfFeeTotalProfit")
                Me.columnMngFeePayFlag = MyBase.Columns("MngFeePayFlag")
                Me.columnTrusteeFeePayFlag = MyBase.Columns("TrusteeFeePayFlag")
                Me.columnPerfFeePayFlag = MyBase.Columns("PerfFeePayFlag")
                Me.columnMngFeeTax = MyBase.Columns("MngFeeTax")
                Me.columnTrusteeFeeTax = MyBase.Columns("TrusteeFeeTax")
                Me.columnPerfFeeTax = MyBase.Columns("PerfFeeTax")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
