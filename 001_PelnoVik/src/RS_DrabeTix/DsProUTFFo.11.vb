' Supplies two strongly typed DataTable classes nested in the DsProUTFFo DataSet, one exposing its
' XML schema and one holding 21 typed columns for fund unit and amount figures.
' GetTypedTableSchema builds a schema type for XML serialization and registers the DataSet schema
' in the caller's schema set only when no byte-identical copy is already there. The value-date
' table keeps cached DataColumn fields that InitVars fills by looking up column names. The typed
' accessors, Find and Add methods read those cached fields, so InitVars must run after the columns
' exist: in the serialization constructor and after Clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class spIncomeDistAccUnitsDetailsDataTable
        Inherits TypedTableBase(Of spIncomeDistAccUnitsDetailsRow)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table, then makes sure the
        ''' shared schema set holds the DataSet schema exactly once, comparing serialized bytes
        ''' rather than object identity.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard admits zero to unbounded elements from the XSD namespace, so an
            ' inline schema may appear before the data; Lax validates them only when a matching
            ' declaration is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes the diffgram payload; MinOccurs 1 makes it required, and
            ' MaxOccurs keeps its default of one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table type name, so a reader
            ' can map the XML back to this table class.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spIncomeDistAccUnitsDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is what gets compared against, and possibly added to, the
            ' caller's set.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set has no schema for this target namespace there is nothing to compare,
            ' and control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused as the reference
                    ' for every candidate in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier, longer
                        ' schema cannot linger and spoil the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a match out at once; only same-length candidates
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first differing byte
                            ' or at the end of s1. For example, with two 500-byte streams that
                            ' differ at byte 120, the loop exits with s1.Position at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered; the method returns without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched byte for byte, or the namespace was absent,
            ' so the DataSet schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetCrCnSumbyValueDateDataTable
        Inherits TypedTableBase(Of pGetCrCnSumbyValueDateRow)
        
        ''' <summary>
        ''' Default constructor: names the table, then runs InitClass inside BeginInit/EndInit so
        ''' initialization is grouped into one batch before the table is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetCrCnSumbyValueDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without copying its columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken only when they differ from the source
        ''' DataSet's values; otherwise this table keeps its own. The source table must belong to a
        ''' DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, that is by culture name, not by
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base class restores columns and rows from the stream,
        ''' and InitVars then binds the cached column fields to those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field cached by InitVars. It gives Nothing if InitVars
        ''' has not run or found no column of that name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltUTFCodeColumn() As DataColumn
            Get
                Return Me.columnAltUTFCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As DataColumn
            Get
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReinvestColumn() As DataColumn
            Get
                Return Me.columnUnitsReinvest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBonusColumn() As DataColumn
            Get
                Return Me.columnUnitsBonus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarCreatedColumn() As DataColumn
            Get
                Return Me.columnDollarCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarReinvestColumn() As DataColumn
            Get
                Return Me.columnDollarReinvest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarRedeemColumn() As DataColumn
            Get
                Return Me.columnDollarRedeem
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarBonusColumn() As DataColumn
            Get
                Return Me.columnDollarBonus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlagUnitBonusColumn() As DataColumn
            Get
                Return Me.columnFlagUnitBonus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlagUnitOnlyColumn() As DataColumn
            Get
                Return Me.columnFlagUnitOnly
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlagUnitRedeemOnlyColumn() As DataColumn
            Get
                Return Me.columnFlagUnitRedeemOnly
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
            Get
                Return Me.columnEqualCreditAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
            Get
                Return Me.columnEqualCreditUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
            Get
                Return Me.columnContRedeemAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
            Get
                Return Me.columnContRedeemUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeePayableAmtColumn() As DataColumn
            Get
                Return Me.columnPerfFeePayableAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Count is a shortcut for Rows.Count and is hidden from property browsers.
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
        ''' The indexer casts the base row to the typed row. An index outside 0 to Count - 1 fails
        ''' in Rows, before the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetCrCnSumbyValueDateRow
            Get
                Return CType(Me.Rows(index),pGetCrCnSumbyValueDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events use a handler type specific to this row class, so handlers receive
        ''' pGetCrCnSumbyValueDateRow rather than a plain DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetCrCnSumbyValueDateRowChanging As pGetCrCnSumbyValueDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetCrCnSumbyValueDateRowChanged As pGetCrCnSumbyValueDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetCrCnSumbyValueDateRowDeleting As pGetCrCnSumbyValueDateRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetCrCnSumbyValueDateRowDeleted As pGetCrCnSumbyValueDateRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already created. Rows.Add rejects a row that belongs to another
        ''' table or is already in this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetCrCnSumbyValueDateRow(ByVal row As pGetCrCnSumbyValueDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row with NewRow and fills all 21 values at once through ItemArray, then adds
        ''' and returns it. The array order must match the column ordinals: ValueDate goes to column
        ''' 0 and PerfFeePayableAmt to column 20. If a primary key is set, a repeated key
        ''' combination fails at Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetCrCnSumbyValueDateRow(ByVal ValueDate As Date, ByVal qStockCode As String, ByVal AltUTFCode As String, ByVal Description As String, ByVal UnitsCreated As Decimal, ByVal UnitsReinvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal FlagUnitBonus As Boolean, ByVal FlagUnitOnly As Boolean, ByVal FlagUnitRedeemOnly As Boolean, ByVal SettleDate As Date, ByVal EqualCreditAmt As Decimal, ByVal EqualCreditUnit As Decimal, ByVal ContRedeemAmt As Decimal, ByVal ContRedeemUnit As Decimal, ByVal PerfFeePayableAmt As Decimal) As pGetCrCnSumbyValueDateRow
            ' NewRow returns an instance of the typed row class, which is why this cast succeeds.
            Dim rowpGetCrCnSumbyValueDateRow As pGetCrCnSumbyValueDateRow = CType(Me.NewRow,pGetCrCnSumbyValueDateRow)
            Dim columnValuesArray() As Object = New Object() {ValueDate, qStockCode, AltUTFCode, Description, UnitsCreated, UnitsReinvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, FlagUnitBonus, FlagUnitOnly, FlagUnitRedeemOnly, SettleDate, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, PerfFeePayableAmt}
            rowpGetCrCnSumbyValueDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetCrCnSumbyValueDateRow)
            Return rowpGetCrCnSumbyValueDateRow
        End Function
        
        ''' <summary>
        ''' Rows.Find matches the three values in order against the table's primary key, so the key
        ''' must consist of exactly these three columns in this order. It returns Nothing when no
        ''' row matches, and Rows.Find throws if the table has no primary key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateqStockCodeSettleDate(ByVal ValueDate As Date, ByVal qStockCode As String, ByVal SettleDate As Date) As pGetCrCnSumbyValueDateRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, qStockCode, SettleDate}),pGetCrCnSumbyValueDateRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance. InitVars
        ''' then rebinds that copy's cached fields to the columns in its own Columns collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pGetCrCnSumbyValueDateDataTable = CType(MyBase.Clone,pGetCrCnSumbyValueDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base-class operations such as Clone create this derived type, so the cast in Clone
        ''' succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pGetCrCnSumbyValueDateDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each cached field to the column of the same name. Names are case-sensitive matches
        ''' first. A name missing from Columns leaves its field Nothing, and the matching Column
        ''' property then returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnAltUTFCode = MyBase.Columns("AltUTFCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReinvest = MyBase.Columns("UnitsReinvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnFlagUnitBonus = MyBase.Columns("FlagUnitBonus")
            Me.columnFlagUnitOnly = MyBase.Columns("FlagUnitOnly")
            Me.columnFlagUnitRedeemOnly = MyBase.Columns("FlagUnitRedeemOnly")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
            Me.columnPerfFeePayableAmt = MyBase.Columns("PerfFeePayableAmt")
        End Sub
        
    End Class
    
End Class
End Namespace
