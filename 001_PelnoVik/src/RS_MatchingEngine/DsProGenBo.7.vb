' Defines part of the typed DataSet DsProGenBo: two nested strongly typed tables whose rows are
' always created as their own row classes. For v_LorvoVexDailyTBMstDataTable, InitClass builds the
' column schema with types, null rules, length limits and a unique key on TBDate plus GLCode. Its
' row-event overrides turn the base DataTable notifications into typed events. The second table
' holds a single ShortGL column and keeps a cached reference to it, which InitVars refreshes after
' deserialization or cloning. GetTypedTableSchema describes the first table for XML serialization
' and registers the dataset schema in the caller's schema set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Linq
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class v_LorvoVexDailyTBMstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexDailyTBMstRow)
            
            ''' <summary>
            ''' Each column is added in a fixed order, and that order sets its ordinal. Code that
            ''' assigns ItemArray by position depends on this order, so reordering these Add calls
            ''' shifts which value lands in which column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns built this way hold data mapped to XML elements, and their DataType
                ' decides what a value is converted to on assignment; a non-date value for TBDate
                ' raises an exception.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnSumDRCR = New Global.System.Data.DataColumn("SumDRCR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSumDRCR)
                Me.columnqRptGrpID = New Global.System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnRptGrpDesc = New Global.System.Data.DataColumn("RptGrpDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrpDesc)
                Me.columnqRptGrp1ID = New Global.System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnRptGrp1Desc = New Global.System.Data.DataColumn("RptGrp1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1Desc)
                Me.columnqRptGrp2ID = New Global.System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnRptGrp2Desc = New Global.System.Data.DataColumn("RptGrp2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp2Desc)
                Me.columnTBType = New Global.System.Data.DataColumn("TBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnValuationGL = New Global.System.Data.DataColumn("ValuationGL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationGL)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                ' The final True makes TBDate plus GLCode the table's primary key. Two rows with
                ' the same GLCode on the same TBDate raise ConstraintException, while the same
                ' GLCode on two different dates is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' MaxLength is enforced on assignment, so a 31-character GLCode is rejected
                ' instead of truncated. The same holds for each length set below.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' SumDRCR is read-only, so a value can only come from loading or filling the row;
                ' assigning it on a row already in the table raises ReadOnlyException. It is not
                ' marked non-null and may hold DBNull.
                Me.columnSumDRCR.ReadOnly = true
                Me.columnqRptGrpID.AllowDBNull = false
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnRptGrpDesc.AllowDBNull = false
                Me.columnRptGrpDesc.MaxLength = 50
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnRptGrp1Desc.AllowDBNull = false
                Me.columnRptGrp1Desc.MaxLength = 150
                Me.columnqRptGrp2ID.AllowDBNull = false
                Me.columnqRptGrp2ID.MaxLength = 10
                Me.columnRptGrp2Desc.AllowDBNull = false
                Me.columnRptGrp2Desc.MaxLength = 50
                Me.columnTBType.AllowDBNull = false
                Me.columnTBType.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnValuationGL.AllowDBNull = false
                ' FundCurrency, qManagerCode, FundDesc, FundName, NAV and UTFlag are left
                ' nullable, so readers must check for DBNull. CashFlag, set just below, is
                ' required.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnqManagerCode.MaxLength = 15
                Me.columnFundDesc.MaxLength = 350
                Me.columnFundName.MaxLength = 350
                Me.columnCashFlag.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. The row is not part of the table
            ''' until it is passed to Rows.Add, and until then it triggers no row events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexDailyTBMstRow() As v_LorvoVexDailyTBMstRow
                ' The cast holds because NewRowFromBuilder below makes NewRow produce typed rows.
                Return CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory for every row it creates, whether through NewRow, Load
            ''' or an adapter fill, so every row in Rows is a v_LorvoVexDailyTBMstRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_LorvoVexDailyTBMstRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it builds row arrays, for example in Select or
            ''' GetErrors, so those arrays can be cast to the typed row array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_LorvoVexDailyTBMstRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so subscribers to the untyped RowChanged event hear
            ''' about the change before typed subscribers do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The backing field is Nothing when no one subscribes, and checking it skips
                ' building the typed event arguments when no one is listening.
                If (Not (Me.v_LorvoVexDailyTBMstRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanged(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed. An exception thrown by a typed handler
            ''' propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowChanging(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' At this point the row is in the Deleted state, so typed handlers must read values
            ''' through DataRowVersion.Original; reading the current values throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleted(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexDailyTBMstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexDailyTBMstRowDeleting(Me, New v_LorvoVexDailyTBMstRowChangeEvent(CType(e.Row,v_LorvoVexDailyTBMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright and does not leave it marked as Deleted. An
            ''' adapter update will therefore send no delete for it; call Delete on the row when the
            ''' database row must also go.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The type
            ''' is a sequence of any XML Schema element, occurring zero or more times, followed by
            ''' exactly one DiffGram element. Two fixed attributes let a reader find the dataset
            ''' namespace and the table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created here only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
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
                ' The fixed class name lets a reader map the XML back to this table type.
                attribute2.FixedValue = "v_LorvoVexDailyTBMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the dataset's target namespace, each one
                ' is compared by its serialized bytes. A match means this dataset schema was
                ' already registered, for example by an earlier table of the same dataset, and
                ' returning here avoids adding it twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate keeps bytes from a longer earlier
                            ' schema out of the length comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths reject a candidate without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and stop at the first unequal byte
                                ' or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without changing the schema set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, and the dataset
                ' schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            
            ''' <summary>
            ''' Cached reference to the ShortGL column, which ShortGLColumn returns. InitVars sets
            ''' it by name, so it is Nothing if no such column exists.
            ''' </summary>
            Private columnShortGL As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the table is treated as being initialized
            ''' while its schema is set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but no columns or rows, from an untyped table.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ''' dataset's values, so settings that match stay inherited from whichever dataset holds
            ''' this table. The source table must belong to a DataSet, because table.DataSet is read
            ''' without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names instead of as objects.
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
            ''' The base constructor restores the schema and data from the serialization stream
            ''' without running InitClass, so InitVars is needed to point the cached field at the
            ''' restored column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps this property out of designer property grids. It is the same
            ''' value as Rows.Count.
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
            ''' An index outside zero to Count minus one raises the exception from the Rows indexer.
            ''' The cast relies on rows of this table being typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Get
                    Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events carry typed row arguments, and handlers receive a
            ''' pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler call instead of the
            ''' untyped DataRowChangeEventArgs.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached, normally one from this table's NewRow. Adding a row that
            ''' already belongs to a table raises ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. For example, passing "ABC" yields an
            ''' attached row in the Added state whose ShortGL is "ABC".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal ShortGL As String) As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Dim rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                ' Values are assigned by position, so the single element lands in column ordinal
                ' 0, which must be ShortGL.
                Dim columnValuesArray() As Object = New Object() {ShortGL}
                rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                Return rowpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and it gets its new table from
            ''' CreateInstance, so the clone is this typed class. InitVars then rereads the column
            ''' by name so the clone's field refers to its own column and not the source table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so base operations that create a fresh table, such as Clone and Copy,
            ''' produce this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the column up by name in the current column collection. If ShortGL is absent,
            ''' the lookup returns Nothing and so does ShortGLColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnShortGL = MyBase.Columns("ShortGL")
            End Sub
            
        End Class
        
    End Class

End Namespace
