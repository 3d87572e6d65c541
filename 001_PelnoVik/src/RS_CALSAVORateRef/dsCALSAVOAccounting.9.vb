' Holds part of a typed DataSet with two nested strongly typed tables: one with nineteen columns
' (a date, a fund code, two further strings and fifteen Double figures), and one with thirteen
' columns. Rows enter the first table through typed Add overloads whose value order must follow
' the column order built in InitClass. InitVars re-binds the private column fields by name
' whenever a table is cloned or deserialized. Base DataTable row notifications are forwarded as
' typed events only when a handler is attached. GetTypedTableSchema supplies an XML schema type
' for serialization and registers the DataSet schema in the shared set at most once per identical
' copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spRptDEWithDistDataTable
            Inherits TypedTableBase(Of spRptDEWithDistRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting with the typed row before the deletion takes effect, so
            ''' handlers can still read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowDeleting As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; reading its current values
            ''' then throws DeletedRowInaccessibleException, though the original version stays
            ''' readable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowDeleted As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that was created with NewspRptDEWithDistRow and filled in by the
            ''' caller; the base Rows.Add throws ArgumentException if the row already belongs to
            ''' this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call; each argument maps by position to the
            ''' column at the same index in InitClass, so qValDate goes to index 0 and RFee to index
            ''' 18. Reordering or adding columns in InitClass requires the same change in this
            ''' parameter list and in the array below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRptDEWithDistRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal DE As Double, ByVal UDI As Double, ByVal YTDDE As Double, ByVal Fee As Double, ByVal JournalFee As Double, ByVal DistAmt As Double, ByVal FundPrefix As String, ByVal FundDesc As String, ByVal TotalUnits As Double, ByVal UnitsCreated As Double, ByVal UnitsRedeem As Double, ByVal UnitsReinvest As Double, ByVal UnitsBonus As Double, ByVal MngFee As Double, ByVal TrusteeFee As Double, ByVal ExDistFeeAdj As Double, ByVal RFee As Double) As spRptDEWithDistRow
                ' NewRow routes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds.
                Dim rowspRptDEWithDistRow As spRptDEWithDistRow = CType(Me.NewRow,spRptDEWithDistRow)
                ' With Option Strict Off, the values are boxed as given and are converted to each
                ' column's DataType only when ItemArray is assigned; a string longer than the
                ' column's MaxLength, such as a qFundCode of 16 characters, throws at that point.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, DE, UDI, YTDDE, Fee, JournalFee, DistAmt, FundPrefix, FundDesc, TotalUnits, UnitsCreated, UnitsRedeem, UnitsReinvest, UnitsBonus, MngFee, TrusteeFee, ExDistFeeAdj, RFee}
                ' Values are set while the row is still detached, so the row-changing and
                ' row-changed events fire once, for the Add action, when the row is appended on
                ' the next line.
                rowspRptDEWithDistRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRptDEWithDistRow)
                Return rowspRptDEWithDistRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance obtained from CreateInstance but
            ''' not the data. InitVars then points this clone's typed column fields at its own
            ''' Columns collection, so accessors never hand back columns belonging to the source
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spRptDEWithDistDataTable = CType(MyBase.Clone,spRptDEWithDistDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed class instead of a plain DataTable,
            ''' which is what makes the cast in Clone valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spRptDEWithDistDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its exact name in the existing Columns collection instead of
            ''' creating it. A name that is absent leaves the field as Nothing, so these strings
            ''' must match those used in InitClass character for character.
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
            ''' Builds the schema once for a new table, and the order of the Columns.Add calls fixes
            ''' each column's ItemArray index. No expression is given, so no column is computed.
            ''' MappingType.Element writes each value as a child element when the table is saved as
            ''' XML. Nulls are not forbidden on any column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnDE = New DataColumn("DE", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDE)
                Me.columnUDI = New DataColumn("UDI", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDI)
                Me.columnYTDDE = New DataColumn("YTDDE", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDDE)
                Me.columnFee = New DataColumn("Fee", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFee)
                Me.columnJournalFee = New DataColumn("JournalFee", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalFee)
                Me.columnDistAmt = New DataColumn("DistAmt", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistAmt)
                Me.columnFundPrefix = New DataColumn("FundPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFundDesc = New DataColumn("FundDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCreated)
                Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsRedeem)
                Me.columnUnitsReinvest = New DataColumn("UnitsReinvest", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsReinvest)
                Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonus)
                Me.columnMngFee = New DataColumn("MngFee", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnExDistFeeAdj = New DataColumn("ExDistFeeAdj", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDistFeeAdj)
                Me.columnRFee = New DataColumn("RFee", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRFee)
                ' Only the three string columns get length caps, of 15, 15 and 350 characters;
                ' assigning a longer value to any of them throws instead of truncating. The Date
                ' and Double columns have no such limit.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFundDesc.MaxLength = 350
            End Sub
            
            ''' <summary>
            ''' Returns a detached row filled with column defaults; it is not part of Rows until
            ''' passed to AddspRptDEWithDistRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRptDEWithDistRow() As spRptDEWithDistRow
                Return CType(Me.NewRow,spRptDEWithDistRow)
            End Function
            
            ''' <summary>
            ''' The hook NewRow calls internally, which makes every row this table creates,
            ''' including rows loaded by a fill or a merge, the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spRptDEWithDistRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so arrays of rows it allocates are of
            ''' that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spRptDEWithDistRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so ordinary RowChanged subscribers and internal bookkeeping run
            ''' before the typed event. The typed event is raised only when a handler is attached,
            ''' avoiding the wrapper allocation otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spRptDEWithDistRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRptDEWithDistRowChanged(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same forwarding as OnRowChanged, but before the change is committed, so an exception
            ''' thrown by a handler cancels the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spRptDEWithDistRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRptDEWithDistRowChanging(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the post-deletion notification; e.Action is Delete here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRptDEWithDistRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRptDEWithDistRowDeleted(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the pre-deletion notification so typed handlers can inspect or veto the row
            ''' before it is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRptDEWithDistRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRptDEWithDistRowDeleting(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so the row leaves the
            ''' table entirely and no pending deletion remains for a later update pass; use the
            ''' row's Delete method when the removal must be tracked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table. It accepts any
            ''' number of XSD-namespace elements followed by exactly one diffgram element, and
            ''' records the DataSet namespace and the table type name as fixed attributes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its namespace and
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema part
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires the diffgram payload
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spRptDEWithDistDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to the shared set only if no byte-identical schema
                ' with the same target namespace is already there, so repeated calls for tables of
                ' the same DataSet register it once.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Iterates only the schemas in the set that share the DataSet schema's
                        ' target namespace.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate schema, so it is emptied before the
                            ' next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in lockstep until the end or the
                                ' first difference. For two 500-byte streams that differ at index
                                ' 120, the loop stops with s1.Position at 121, which is short of
                                ' 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early Return on a
                        ' match, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or when no candidate matched
                ' byte for byte.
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
            Inherits TypedTableBase(Of fn_GetTrnAccGLCodeRow)
            
            ''' <summary>
            ''' These fields are created by InitClass for a new table and re-bound by InitVars after
            ''' deserialization; the column properties below return them unchanged.
            ''' </summary>
            Private columnqAssestAccType As DataColumn
            
            Private columnAcc_TranSCControl As DataColumn
            
            Private columnAcc_TranSCNetProceed As DataColumn
            
            Private columnAcc_TranProceed As DataColumn
            
            Private columnAcc_TranCapital As DataColumn
            
            Private columnAcc_TranTI As DataColumn
            
            Private columnAcc_TranGain As DataColumn
            
            Private columnAcc_TranAmortAccre As DataColumn
            
            Private columnAcc_TranPreAcq As DataColumn
            
            Private columnAcc_TranExpenses As DataColumn
            
            Private columnAcc_TranFXGnL As DataColumn
            
            Private columnAcc_TranDbCust As DataColumn
            
            Private columnAcc_TranCrCust As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass, and BeginInit and EndInit bracket the column
            ''' setup so the table finishes initialization only once all columns exist.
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
            ''' Copies table-level settings from an untyped table without copying its columns or
            ''' rows. Case sensitivity, locale and namespace are copied only when they differ from
            ''' the source's DataSet, so otherwise the new table inherits them from whichever
            ''' DataSet it joins. The source table must belong to a DataSet, because table.DataSet
            ''' is dereferenced unconditionally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than by reference.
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
            ''' The base constructor restores columns and rows from the serialized form. InitVars
            ''' then binds the typed fields to those restored columns, because InitClass is not run
            ''' on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field as it stands, so it is Nothing if the
            ''' constructor's InitClass or InitVars call did not find that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssestAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssestAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranSCControlColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranSCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranProceedColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranCapitalColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranTIColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranTI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranGainColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranPreAcqColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranDbCustColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranDbCust
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_TranCrCustColumn() As DataColumn
                Get
                    Return Me.columnAcc_TranCrCust
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this row count out of property browsers; the value is always
            ''' Rows.Count.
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
            ''' Valid indexes run from 0 to Count minus 1; an index outside that range throws from
            ''' the Rows collection before the cast runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetTrnAccGLCodeRow
                Get
                    Return CType(Me.Rows(index),fn_GetTrnAccGLCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, carrying the row already cast to
            ''' fn_GetTrnAccGLCodeRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowChanging As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to a row has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowChanged As fn_GetTrnAccGLCodeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
