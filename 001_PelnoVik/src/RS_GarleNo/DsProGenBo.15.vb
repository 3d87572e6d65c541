' Typed ADO.NET tables for two result sets: one table holding a single Decimal total,
' TotFXGainsAmt, and another holding six Decimal totals. Each table keeps its DataColumn objects
' in private fields so that typed properties and row accessors can reach columns without name
' lookups. InitVars rebinds those fields by column name whenever the base class has built the
' columns itself, as after Clone or deserialization. Rows are created through NewRow, which the
' NewRowFromBuilder override turns into the typed row class, then filled in column order and
' appended. Base row change and delete notifications are passed on as typed events after the base
' handlers run.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has finished its own RowDeleted
            ''' handling, with the row already cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleted As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
                ' Rows.Add rejects a row that already belongs to a table, so the row should come
                ' from NewpLorvoVexSettlementTrnSelectSumGainsRow and not yet be added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal TotFXGainsAmt As Decimal) As pLorvoVexSettlementTrnSelectSumGainsRow
                ' NewRow yields the typed row because of the NewRowFromBuilder override below, so
                ' this cast holds.
                Dim rowpLorvoVexSettlementTrnSelectSumGainsRow As pLorvoVexSettlementTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
                ' The array order must match the column order; with one column the single value
                ' lands in TotFXGainsAmt.
                Dim columnValuesArray() As Object = New Object() {TotFXGainsAmt}
                ' Values are set while the row is still detached, which the read-only
                ' TotFXGainsAmt column allows; for example, passing 125.50 stores 125.50, and that
                ' value cannot be changed once the row is added.
                rowpLorvoVexSettlementTrnSelectSumGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexSettlementTrnSelectSumGainsRow)
                Return rowpLorvoVexSettlementTrnSelectSumGainsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the cast to this class
                ' holds.
                Dim cln As pLorvoVexSettlementTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectSumGainsDataTable)
                ' Without this the clone's cached column field would not point at a column in the
                ' clone's own Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations that need a fresh empty table, such as Clone, produce this
                ' typed class instead of a plain DataTable.
                Return New pLorvoVexSettlementTrnSelectSumGainsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer returns Nothing when no column has that name, and the cached
                ' field is then Nothing too.
                Me.columnTotFXGainsAmt = MyBase.Columns("TotFXGainsAmt")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A Decimal column with no default expression; MappingType.Element writes it as a
                ' child element in XML output.
                Me.columnTotFXGainsAmt = New Global.System.Data.DataColumn("TotFXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFXGainsAmt)
                ' Read-only only blocks edits once a row is in the table, which is why the Add
                ' overload sets the value before adding.
                Me.columnTotFXGainsAmt.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexSettlementTrnSelectSumGainsRow() As pLorvoVexSettlementTrnSelectSumGainsRow
                ' The row is detached; it joins the table only when passed to
                ' AddpLorvoVexSettlementTrnSelectSumGainsRow.
                Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes every NewRow call, including the ones inside this class, build the typed
                ' row class.
                Return New pLorvoVexSettlementTrnSelectSumGainsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives the base table the typed row class to use where it needs a row type, such
                ' as when it creates row arrays.
                Return GetType(pLorvoVexSettlementTrnSelectSumGainsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so the plain DataTable RowChanged subscribers run
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' The backing field is Nothing while no handler is attached, so the event
                ' arguments are only built when someone listens.
                If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanged(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base RowChanging first, then the typed event with
                ' the typed row and the action.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanging(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleted handlers run first, then the typed event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleted(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleting handlers run first, then the typed event, before the row is
                ' marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleting(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
                ' Rows.Remove deletes the row and accepts the change at once, so the row leaves
                ' the table rather than staying with a Deleted state.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used to describe this table: a sequence of any XSD
                ' elements followed by one diffgram element, plus fixed attributes naming the
                ' dataset namespace and the table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and serializable schema without
                ' touching any caller's data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only where a matching schema is
                ' known.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default maxOccurs means exactly one diffgram element is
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
                ' Only when the set already holds schemas for the dataset's target namespace is a
                ' byte comparison needed to avoid adding the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once and reused against every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The candidate stream is emptied so each schema is compared on its
                            ' own bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' scan only runs on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the loop stops at the
                                ' end of s1 or at the first byte pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If a 100-byte pair first differs at index 39, the scan stops
                                ' with s1 at position 40, so this test fails and the next
                                ' candidate is tried; reaching the end of s1 returns the type
                                ' without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the same bytes was found in the set, so the dataset
                ' schema is added before the type is returned.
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
            ''' Cached column references for the six totals, bound by name in InitVars; each is
            ''' Nothing if the table has no column of that name.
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
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnSelectSumGains"
                ' BeginInit and EndInit bracket the column setup so the table is finished in one
                ' step before it is used.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies the naming and storage settings of an existing table; it relies on that
                ' table having a non-null DataSet, since the checks below read from it.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are set only where the table differs from
                ' its dataset, so otherwise the typed table keeps following the dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, so two cultures with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' No columns are created here; only the table settings are copied.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the schema and rows from the serialized data, and
                ' InitVars then rebinds the cached column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTranProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns the cached field as it stands, so it is Nothing
                    ' until InitVars has found the column.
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
                    ' Mirrors Rows.Count, including rows marked as deleted, and is hidden from
                    ' designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectSumGainsRow
                Get
                    ' Indexes Rows directly, so an index outside 0 to Count minus 1 throws; the
                    ' cast holds because rows are built through NewRowFromBuilder.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectSumGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events pass on base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted notifications with the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowChanging As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowChanged As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleting As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleted As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
                ' The row must not already belong to a table, since Rows.Add rejects it otherwise.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal TotTranProceed As Decimal, ByVal TotTranIncome As Decimal, ByVal TotTranGains As Decimal, ByVal TotExpenses As Decimal, ByVal TotTranFxGnL As Decimal, ByVal TotTranAmortAccre As Decimal) As pLorvoVexPositionTrnSelectSumGainsRow
                ' The detached row is filled through ItemArray before it is added, so all six
                ' values are in place when the add notifications fire.
                Dim rowpLorvoVexPositionTrnSelectSumGainsRow As pLorvoVexPositionTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
                ' Order must match the column order: passing 10, 20, 30, 4, 5 and 6 stores 10 in
                ' TotTranProceed, 20 in TotTranIncome, 30 in TotTranGains, 4 in TotExpenses, 5 in
                ' TotTranFxGnL and 6 in TotTranAmortAccre.
                Dim columnValuesArray() As Object = New Object() {TotTranProceed, TotTranIncome, TotTranGains, TotExpenses, TotTranFxGnL, TotTranAmortAccre}
                rowpLorvoVexPositionTrnSelectSumGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionTrnSelectSumGainsRow)
                Return rowpLorvoVexPositionTrnSelectSumGainsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the cast to this typed
                ' table holds.
                Dim cln As pLorvoVexPositionTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectSumGainsDataTable)
                ' Rebinds the six cached fields to the clone's own columns so its typed properties
                ' don't refer to the source table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations that need a fresh empty table produce this typed class.
                Return New pLorvoVexPositionTrnSelectSumGainsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name and sets its field to Nothing when the name
                ' is absent, so renaming a column here without renaming it in the table leaves
                ' that property returning Nothing.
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
