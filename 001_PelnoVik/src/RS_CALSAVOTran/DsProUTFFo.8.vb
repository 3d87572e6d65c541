' Defines parts of a typed DataSet. One part supplies the XML schema type for
' spIncomeDistAccUnitsDetailsDataTable, making sure the dataset's own schema ends up in the
' caller's schema set. The other is a strongly typed table of 21 columns with a composite key of
' ValueDate, qStockCode and SettleDate. Each column is exposed through a cached DataColumn field.
' InitVars fills those fields by looking up column names, and every path that ends with a fresh
' column collection calls it afterwards: deserialization and Clone. Rows are added by position
' through ItemArray, so argument order must follow the table's column order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spIncomeDistAccUnitsDetailsDataTable
            Inherits TypedTableBase(Of spIncomeDistAccUnitsDetailsRow)
            
            ''' <summary>
            ''' Returns a complex type whose content is a sequence of wildcards plus two fixed
            ''' attributes. As a side effect it makes sure a schema matching the dataset's is
            ''' present in xs. It returns the same type object whether it adds that schema or finds
            ''' a matching one already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type is built empty and only gets its sequence at the end, after both
                ' wildcards are added. The element content is open-ended rather than a list of the
                ' table's columns.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole new dataset is created only to read its Namespace for the fixed
                ' attribute and to get its serializable schema below.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard accepts elements from the XML Schema namespace with lax
                ' validation. Elements are checked only if a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' For schema particles, Decimal.MaxValue stands for maxOccurs unbounded. Together
                ' with MinOccurs 0, this part may hold zero or any number of elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes diffgram-namespace content. MinOccurs is 1 and
                ' MaxOccurs keeps its default of 1, so exactly one such element is expected after
                ' the optional schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes pin the values a reader must see: the dataset's namespace, and
                ' the literal table type name in the next attribute.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spIncomeDistAccUnitsDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema's TargetNamespace is the key used both to look for existing
                ' schemas in xs and, failing a match, to add this one.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing for this target namespace, the comparison block is skipped
                ' and the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers hold serialized schema text, so schemas can be
                    ' compared by their written bytes instead of by object identity.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each existing schema for the
                        ' same namespace is then written into s2 in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written. Without
                            ' it, bytes from the previous candidate would remain and throw off the
                            ' length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rejects a candidate without reading any bytes. For
                            ' example, 500 bytes against 480 moves straight on to the next schema
                            ' in the set.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions rewind to 0, then bytes are read in pairs and
                                ' each ReadByte advances its stream. The loop stops at the first
                                ' unequal pair or when s1 reaches its end; the body is empty
                                ' because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match and returns without
                                ' adding. Suppose the first bytes differ on 4-byte streams: the
                                ' loop exits at Position 1, which is not 4, so the search
                                ' continues.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers even when Write throws, or when
                        ' the early Return inside the loop leaves the method.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs had no schema for the namespace, or none of them
                ' passed the comparison. Either way, the dataset schema is then added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetCrCnSumbyValueDateDataTable
            Inherits TypedTableBase(Of pGetCrCnSumbyValueDateRow)
            
            ''' <summary>
            ''' The parameterless constructor names the table and runs InitClass between BeginInit
            ''' and EndInit. Column setup therefore happens inside an initialization block.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs, so anything done there sees the final
                ' name.
                Me.TableName = "pGetCrCnSumbyValueDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies settings from an existing table. Locale, CaseSensitive and
            ''' Namespace are copied only where they differ from the source table's dataset, so
            ''' otherwise this table keeps following its own dataset. The source table must belong
            ''' to a DataSet, since table.DataSet is read without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source overrides its dataset's setting.
                ' When both are False, this table is left at its default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, "en-US" against "en-US" skips
                ' the copy, while "en-US" against "fr-FR" copies the table's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because the dataset
                ' offers no value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' On deserialization the base constructor rebuilds the columns from the serialized
            ''' data. InitVars then rebinds the cached column fields to those rebuilt columns;
            ''' without it, every ...Column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the field that InitVars last set. A property can
            ''' return Nothing if no column of that exact name existed when InitVars ran.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode is one of the three values passed to FindByValueDateqStockCodeSettleDate,
            ''' along with ValueDate and SettleDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AltUTFCodeColumn() As DataColumn
                Get
                    Return Me.columnAltUTFCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCreatedColumn() As DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReinvestColumn() As DataColumn
                Get
                    Return Me.columnUnitsReinvest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsRedeemColumn() As DataColumn
                Get
                    Return Me.columnUnitsRedeem
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarCreatedColumn() As DataColumn
                Get
                    Return Me.columnDollarCreated
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarReinvestColumn() As DataColumn
                Get
                    Return Me.columnDollarReinvest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarRedeemColumn() As DataColumn
                Get
                    Return Me.columnDollarRedeem
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarBonusColumn() As DataColumn
                Get
                    Return Me.columnDollarBonus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitBonusColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitBonus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitOnly
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitRedeemOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitRedeemOnly
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
                Get
                    Return Me.columnContRedeemAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
                Get
                    Return Me.columnContRedeemUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeePayableAmtColumn() As DataColumn
                Get
                    Return Me.columnPerfFeePayableAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads Rows.Count live, so it always reflects rows added or removed through the
            ''' base Rows collection.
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
            ''' The indexer casts the base row to the typed row. An index outside 0 to Count-1
            ''' throws from the Rows collection rather than returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetCrCnSumbyValueDateRow
                Get
                    Return CType(Me.Rows(index),pGetCrCnSumbyValueDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This overload adds a row the caller has already built, normally through NewRow. A
            ''' row that belongs to another table, or one already added, is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetCrCnSumbyValueDateRow(ByVal row As pGetCrCnSumbyValueDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload builds and adds a row in one call from all 21 values and returns it.
            ''' Key constraints apply on Add, so a repeated ValueDate, qStockCode and SettleDate
            ''' combination throws there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetCrCnSumbyValueDateRow( _
                        ByVal ValueDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal AltUTFCode As String,  _
                        ByVal Description As String,  _
                        ByVal UnitsCreated As Decimal,  _
                        ByVal UnitsReinvest As Decimal,  _
                        ByVal UnitsRedeem As Decimal,  _
                        ByVal UnitsBonus As Decimal,  _
                        ByVal DollarCreated As Decimal,  _
                        ByVal DollarReinvest As Decimal,  _
                        ByVal DollarRedeem As Decimal,  _
                        ByVal DollarBonus As Decimal,  _
                        ByVal FlagUnitBonus As Boolean,  _
                        ByVal FlagUnitOnly As Boolean,  _
                        ByVal FlagUnitRedeemOnly As Boolean,  _
                        ByVal SettleDate As Date,  _
                        ByVal EqualCreditAmt As Decimal,  _
                        ByVal EqualCreditUnit As Decimal,  _
                        ByVal ContRedeemAmt As Decimal,  _
                        ByVal ContRedeemUnit As Decimal,  _
                        ByVal PerfFeePayableAmt As Decimal) As pGetCrCnSumbyValueDateRow
                ' NewRow creates a detached row with this table's columns and defaults. The cast
                ' to the typed row relies on this table producing rows of that type.
                Dim rowpGetCrCnSumbyValueDateRow As pGetCrCnSumbyValueDateRow = CType(Me.NewRow,pGetCrCnSumbyValueDateRow)
                ' The array order is the contract: position 0 goes to the first column, and so on
                ' up to PerfFeePayableAmt at position 20. Swapping two Decimal arguments would
                ' compile and silently store values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {ValueDate, qStockCode, AltUTFCode, Description, UnitsCreated, UnitsReinvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, FlagUnitBonus, FlagUnitOnly, FlagUnitRedeemOnly, SettleDate, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, PerfFeePayableAmt}
                ' Assigning ItemArray writes all values at once and converts each to its column's
                ' type. A value that cannot be converted throws here, before the row joins the
                ' table.
                rowpGetCrCnSumbyValueDateRow.ItemArray = columnValuesArray
                ' Only at this point does the row join the table, so a failure in ItemArray leaves
                ' the table unchanged.
                Me.Rows.Add(rowpGetCrCnSumbyValueDateRow)
                Return rowpGetCrCnSumbyValueDateRow
            End Function
            
            ''' <summary>
            ''' The method looks up one row by its three key values. The array order ValueDate,
            ''' qStockCode, SettleDate must match the primary key's column order. It returns Nothing
            ''' when no row matches, and Rows.Find throws if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqStockCodeSettleDate(ByVal ValueDate As Date, ByVal qStockCode As String, ByVal SettleDate As Date) As pGetCrCnSumbyValueDateRow
                Return CType(Me.Rows.Find(New Object() {ValueDate, qStockCode, SettleDate}),pGetCrCnSumbyValueDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance, which is why the
                ' cast to this typed table succeeds. The copy has the schema but no rows.
                Dim cln As pGetCrCnSumbyValueDateDataTable = CType(MyBase.Clone,pGetCrCnSumbyValueDateDataTable)
                ' The clone's cached column fields are re-read from its own Columns collection, so
                ' its typed properties point at its own columns and not at columns it no longer
                ' holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' CreateInstance is the base class's hook for making new instances of this table, used
            ''' by Clone among others. Returning the typed class keeps copies typed instead of plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pGetCrCnSumbyValueDateDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by its exact name and caches it in a field. Callers must run it
            ''' after the Columns collection reaches its final state, as Clone and the
            ''' deserialization constructor do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by name returns Nothing for a name that is not present, so a renamed
                ' column leaves its field, and its ...Column property, Nothing instead of throwing
                ' here.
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
                ' All 21 fields are refreshed on every call, so calling InitVars again after the
                ' columns change rebinds them all consistently.
                Me.columnPerfFeePayableAmt = MyBase.Columns("PerfFeePayableAmt")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
