' Defines part of a strongly typed table for report rows, with one date, three text columns and
' many double columns, and the start of a second typed table with a row indexer, a count and
' column accessors. Rows are created through NewRow, which routes to NewRowFromBuilder so every
' row comes back as the typed row class. Both add methods put rows into the same Rows collection,
' whose change notifications the On* overrides turn into typed events. InitClass builds the
' columns once, and InitVars rebinds the column fields by name whenever columns already exist, as
' after Clone or deserialization. GetTypedTableSchema describes the table for XML serialization
' and registers the owning dataset's schema in a schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spRptDEWithDistDataTable
            Inherits Global.System.Data.TypedTableBase(Of spRptDEWithDistRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base table has handled the deletion notice, so
            ''' handlers still see the row before it is marked deleted and receive it already cast
            ''' to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowDeleting As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in its deleted state, so reading its
            ''' current values in a handler can fail.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowDeleted As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made earlier by NewspRptDEWithDistRow; the row collection rejects a row
            ''' that already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; each argument fills the column at the same
            ''' position, so the parameter order has to follow the column order set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRptDEWithDistRow( _
                        ByVal qValDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal DE As Double,  _
                        ByVal UDI As Double,  _
                        ByVal YTDDE As Double,  _
                        ByVal Fee As Double,  _
                        ByVal JournalFee As Double,  _
                        ByVal DistAmt As Double,  _
                        ByVal FundPrefix As String,  _
                        ByVal FundDesc As String,  _
                        ByVal TotalUnits As Double,  _
                        ByVal UnitsCreated As Double,  _
                        ByVal UnitsRedeem As Double,  _
                        ByVal UnitsReinvest As Double,  _
                        ByVal UnitsBonus As Double,  _
                        ByVal MngFee As Double,  _
                        ByVal TrusteeFee As Double,  _
                        ByVal ExDistFeeAdj As Double,  _
                        ByVal RFee As Double) As spRptDEWithDistRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' always succeeds here.
                Dim rowspRptDEWithDistRow As spRptDEWithDistRow = CType(Me.NewRow,spRptDEWithDistRow)
                ' Position decides the column: qValDate lands in column 0, DE in column 2 and RFee
                ' in column 18, so any change to the column order in InitClass has to be made here
                ' as well.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, DE, UDI, YTDDE, Fee, JournalFee, DistAmt, FundPrefix, FundDesc, TotalUnits, UnitsCreated, UnitsRedeem, UnitsReinvest, UnitsBonus, MngFee, TrusteeFee, ExDistFeeAdj, RFee}
                ' Assigning ItemArray converts each value to its column type and applies the
                ' column limits, so a qFundCode longer than 15 characters is rejected before the
                ' row is added.
                rowspRptDEWithDistRow.ItemArray = columnValuesArray
                ' Adding the row fires the row-changing and row-changed notices with the Add
                ' action, which reach the typed events through the On* overrides below.
                Me.Rows.Add(rowspRptDEWithDistRow)
                Return rowspRptDEWithDistRow
            End Function
            
            ''' <summary>
            ''' The base clone builds a new empty table through CreateInstance and copies the schema
            ''' into it, but leaves the typed column fields unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spRptDEWithDistDataTable = CType(MyBase.Clone,spRptDEWithDistDataTable)
                ' Rebinds the column fields of the copy by column name; without this step the
                ' column accessors of the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base table whenever it needs a fresh instance, as in Clone, so copies
            ''' keep the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spRptDEWithDistDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name that already exists in the
            ''' table; a name that is missing leaves its field as Nothing, so it has to agree with
            ''' the names used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnDE = MyBase.Columns("DE")
                Me.columnUDI = MyBase.Columns("UDI")
                Me.columnYTDDE = MyBase.Columns("YTDDE")
                Me.columnFee = MyBase.Columns("Fee")
                Me.columnJournalFee = MyBase.Columns("JournalFee")
                Me.columnDistAmt = MyBase.Columns("DistAmt")
                Me.columnFundPrefix = MyBase.Columns("FundPrefix")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
                Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
                Me.columnUnitsReinvest = MyBase.Columns("UnitsReinvest")
                Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnExDistFeeAdj = MyBase.Columns("ExDistFeeAdj")
                Me.columnRFee = MyBase.Columns("RFee")
            End Sub
            
            ''' <summary>
            ''' Creates the 19 columns in a fixed order, and that order is the ItemArray order used
            ''' by the value-based add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnDE = New Global.System.Data.DataColumn("DE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDE)
                Me.columnUDI = New Global.System.Data.DataColumn("UDI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDI)
                Me.columnYTDDE = New Global.System.Data.DataColumn("YTDDE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDDE)
                Me.columnFee = New Global.System.Data.DataColumn("Fee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFee)
                Me.columnJournalFee = New Global.System.Data.DataColumn("JournalFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalFee)
                Me.columnDistAmt = New Global.System.Data.DataColumn("DistAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistAmt)
                Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCreated)
                Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsRedeem)
                Me.columnUnitsReinvest = New Global.System.Data.DataColumn("UnitsReinvest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsReinvest)
                Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonus)
                Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnExDistFeeAdj = New Global.System.Data.DataColumn("ExDistFeeAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDistFeeAdj)
                Me.columnRFee = New Global.System.Data.DataColumn("RFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRFee)
                ' Length limits apply only to the three text columns, so a 16-character fund code
                ' or prefix, or a description over 350 characters, is refused when it is written
                ' to a row.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFundDesc.MaxLength = 350
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with column defaults; it belongs to no collection until it is
            ''' passed to AddspRptDEWithDistRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRptDEWithDistRow() As spRptDEWithDistRow
                Return CType(Me.NewRow,spRptDEWithDistRow)
            End Function
            
            ''' <summary>
            ''' Factory that NewRow calls internally; overriding it is what makes every row in this
            ''' table the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spRptDEWithDistRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so it can build typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spRptDEWithDistRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers on the untyped RowChanged event run before
            ''' handlers on the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spRptDEWithDistRowChanged(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same ordering as OnRowChanged, but for the notice sent before a change is applied to
            ''' the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spRptDEWithDistRowChanging(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base notice and then raises the typed deleted event with the same
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spRptDEWithDistRowDeleted(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base notice and then raises the typed deleting event while the row
            ''' still holds its values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spRptDEWithDistRowDeleting(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removing from the collection takes the row out of the table altogether, unlike
            ''' marking it deleted, so no deleted row is left behind for later change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that stands for this table and makes sure the owning
            ''' dataset's schema is present in the given set, adding it only if no byte-identical
            ''' copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies both the namespace for the fixed attribute
                ' and the full dataset schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' which lets an inline schema come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element in the diffgram namespace, which
                ' carries the row data; MaxOccurs is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and the typed table name
                ' in the schema type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spRptDEWithDistDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be in the set, so the loop
                ' below compares serialized bytes instead of adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1 and then compared against each
                        ' candidate written to s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate, so bytes left over from the
                            ' previous schema cannot change the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of a different size is
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time until s1 runs out or the
                                ' bytes differ; with 100-byte streams that first differ at index
                                ' 40, the loop stops with Position at 41 and the candidate is
                                ' skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the existing
                                ' schema is left in place.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every path, the early Return included, so both memory streams
                        ' are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No matching schema was found, so the dataset schema is added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fn_GetTrnAccGLCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of fn_GetTrnAccGLCodeRow)
            
            ''' <summary>
            ''' Sets the table name before the columns are built, and wraps InitClass in BeginInit
            ''' and EndInit so column setup runs as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_GetTrnAccGLCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table name, prefix and capacity from another table, and takes case
            ''' sensitivity, locale and namespace only where the source table differs from its
            ''' dataset, so otherwise this table follows its own dataset's settings; no columns or
            ''' rows are copied.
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
            ''' The base constructor restores columns and rows from serialized data, and InitVars
            ''' then binds the column fields to those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field that InitClass or InitVars set, so it stays
            ''' Nothing if neither has run or the column name was not found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssestAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssestAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranSCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranTIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranTI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranDbCustColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranDbCust
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranCrCustColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAcc_TranCrCust
                End Get
            End Property
            
            ''' <summary>
            ''' Row count taken straight from the row collection, hidden from designer property
            ''' lists.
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
            ''' Looks a row up by position and casts it to the typed row; an index outside the range
            ''' of Rows fails in the row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetTrnAccGLCodeRow
                Get
                    Return CType(Me.Rows(index),fn_GetTrnAccGLCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed event raised before a row in this table is changed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowChanging As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Typed event raised after a row in this table has changed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowChanged As fn_GetTrnAccGLCodeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
