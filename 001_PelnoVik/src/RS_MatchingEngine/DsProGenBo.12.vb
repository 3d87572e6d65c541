' Two typed DataTable classes nested in the DsProGenBo DataSet, each a row store for Decimal
' totals, with a typed row class, typed column accessors and typed change events. Rows are made
' through NewRow, which the base class routes to NewRowFromBuilder so each row has the table's
' typed row class. The Add…Row overloads that take values fill a row positionally and append it.
' Column fields are set when the table is built or bound by name by InitVars after Clone or
' deserialization, so the typed column properties are only usable after one of those paths has
' run. GetTypedTableSchema describes the table for XML serialization and registers the DataSet's
' schema in the caller's set only when no byte-identical schema is already present.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has handled the deletion, carrying the
            ''' typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleted As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row made by NewpLorvoVexSettlementTrnSelectSumGainsRow; Rows.Add throws if
            ''' the row already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal TotFXGainsAmt As Decimal) As pLorvoVexSettlementTrnSelectSumGainsRow
                ' NewRow goes through NewRowFromBuilder, which builds the typed row, so this cast
                ' succeeds for rows of this table.
                Dim rowpLorvoVexSettlementTrnSelectSumGainsRow As pLorvoVexSettlementTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
                ' ItemArray assigns by position, so the array order must follow the column order;
                ' with the single TotFXGainsAmt column it holds one value.
                Dim columnValuesArray() As Object = New Object() {TotFXGainsAmt}
                ' The row is still detached here, which is why a value can go into the read-only
                ' column.
                rowpLorvoVexSettlementTrnSelectSumGainsRow.ItemArray = columnValuesArray
                ' Adding raises the changing and changed notifications with action Add, which
                ' reach the typed events through OnRowChanging and OnRowChanged.
                Me.Rows.Add(rowpLorvoVexSettlementTrnSelectSumGainsRow)
                Return rowpLorvoVexSettlementTrnSelectSumGainsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The copy's columns are its own objects, so InitVars re-reads the column field
                ' from the clone's Columns rather than keeping references to this table's columns.
                Dim cln As pLorvoVexSettlementTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectSumGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base-class operations such as Clone produce this typed table rather than a
                ' plain DataTable.
                Return New pLorvoVexSettlementTrnSelectSumGainsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by exact name; if no column has that name the field becomes Nothing,
                ' so the name must match the one used in InitClass and in any loaded schema.
                Me.columnTotFXGainsAmt = MyBase.Columns("TotFXGainsAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The expression argument is Nothing, so the column stores values rather than
                ' computing them, and it is written to XML as a child element.
                Me.columnTotFXGainsAmt = New Global.System.Data.DataColumn("TotFXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFXGainsAmt)
                ' ReadOnly lets a detached row take a value, as the value-taking Add overload
                ' relies on, but once the row is in the table, changing this column throws.
                Me.columnTotFXGainsAmt.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnSelectSumGainsRow() As pLorvoVexSettlementTrnSelectSumGainsRow
                ' The row returned is detached; it joins Rows only when passed to the Add overload
                ' that takes a row.
                Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow for each new row, which is what makes the casts
                ' elsewhere in this class hold.
                Return New pLorvoVexSettlementTrnSelectSumGainsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which element type to use when it creates arrays of rows
                ' for this table.
                Return GetType(pLorvoVexSettlementTrnSelectSumGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanged(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base RowChanging subscribers first, then the typed
                ' event.
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanging(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already in the Deleted state here, so handlers can hold it but
                ' reading its current values throws.
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleted(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion takes effect, while the row's values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleting(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
                ' Rows.Remove detaches the row rather than leaving it marked Deleted, so it will
                ' not show up as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo supplies the namespace and the full schema; no data of this
                ' table is read.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema wildcard optional
                ' and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 makes exactly one DiffGram element
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementTrnSelectSumGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when xs already holds a schema with the same
                ' target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is serialized once into s1; each candidate is
                        ' written into s2, which is truncated first so its length reflects only
                        ' that candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap precheck before comparing bytes; lengths of
                            ' 500 and 480, for example, skip the candidate without reading.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together on each read and the loop exits at
                                ' the end of s1 or on a mismatch; for example, a mismatch at the
                                ' tenth of 500 bytes leaves s1.Position at 10, short of 500, so
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is reused and dsSchema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed even when Return leaves from inside the loop or
                        ' a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No matching schema was found in xs, so the DataSet's schema is registered before
                ' the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnSelectSumGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Cached references to this table's columns used by the typed Column properties;
            ''' InitVars fills them by name, so each stays Nothing until the columns are set up.
            ''' </summary>
            Private columnTotTranProceed As Global.System.Data.DataColumn
            
            Private columnTotTranIncome As Global.System.Data.DataColumn
            
            Private columnTotTranGains As Global.System.Data.DataColumn
            
            Private columnTotExpenses As Global.System.Data.DataColumn
            
            Private columnTotTranFxGnL As Global.System.Data.DataColumn
            
            Private columnTotTranAmortAccre As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before initialization, and BeginInit/EndInit bracket InitClass
                ' so the column setup is applied as one initialization.
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnSelectSumGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's, so values the table merely inherits stay inherited on the new
                ' table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct CultureInfo objects
                ' with the same name count as equal and Locale is left alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' looks them up instead of creating new ones.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTranProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTranIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTranGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranFxGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTranFxGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTranAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count, which includes rows marked Deleted that have not yet been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectSumGainsRow
                Get
                    ' The cast holds for rows made by this table; an index outside 0 to Count - 1
                    ' throws from Rows.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectSumGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging; handlers receive the row already cast to
            ''' pLorvoVexPositionTrnSelectSumGainsRow along with the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowChanging As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowChanged As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleting As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted; the row it carries is already in the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleted As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
                ' Appends a row made by this table's NewRow; Rows.Add throws if the row already
                ' belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal TotTranProceed As Decimal, ByVal TotTranIncome As Decimal, ByVal TotTranGains As Decimal, ByVal TotExpenses As Decimal, ByVal TotTranFxGnL As Decimal, ByVal TotTranAmortAccre As Decimal) As pLorvoVexPositionTrnSelectSumGainsRow
                ' The cast succeeds because NewRow builds rows through this table's row builder.
                Dim rowpLorvoVexPositionTrnSelectSumGainsRow As pLorvoVexPositionTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
                ' ItemArray assigns by position, so the array must follow the column order; for
                ' example, passing TotExpenses before TotTranGains would silently store each in
                ' the other's column.
                Dim columnValuesArray() As Object = New Object() {TotTranProceed, TotTranIncome, TotTranGains, TotExpenses, TotTranFxGnL, TotTranAmortAccre}
                rowpLorvoVexPositionTrnSelectSumGainsRow.ItemArray = columnValuesArray
                ' Adding raises the changing and changed notifications with action Add, so typed
                ' event handlers see the row with its values already set.
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectSumGainsRow)
                Return rowpLorvoVexPositionTrnSelectSumGainsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The copy's columns are its own objects, so InitVars re-binds all six fields to
                ' the clone's Columns.
                Dim cln As pLorvoVexPositionTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectSumGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base-class operations such as Clone create this typed table rather than a
                ' plain DataTable.
                Return New pLorvoVexPositionTrnSelectSumGainsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact name; a name with no matching column leaves that field,
                ' and its Column property, Nothing.
                Me.columnTotTranProceed = MyBase.Columns("TotTranProceed")
                Me.columnTotTranIncome = MyBase.Columns("TotTranIncome")
                Me.columnTotTranGains = MyBase.Columns("TotTranGains")
                Me.columnTotExpenses = MyBase.Columns("TotExpenses")
                Me.columnTotTranFxGnL = MyBase.Columns("TotTranFxGnL")
                Me.columnTotTranAmortAccre = MyBase.Columns("TotTranAmortAccre")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
