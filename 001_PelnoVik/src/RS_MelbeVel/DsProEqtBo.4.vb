' Defines two typed tables nested in the DsProEqtBo DataSet, each built on TypedTableBase so rows
' come back as their own row classes. The lookup table declares no columns: its InitClass and
' InitVars are empty, so its rows carry no values. It wraps the Rows collection with typed add,
' remove and index members, and re-raises the base DataTable row events as typed events. Its
' shared GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema
' to a schema set unless an identical copy is already there. The view table keeps one DataColumn
' field per column and exposes each through a read-only property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoEqtEvtDeclareTrnLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnLookUpRow)
            
            ''' <summary>
            ''' Copies the settings of an existing table into this new, empty one. The source table
            ''' must belong to a DataSet, because table.DataSet is read for each of the first three
            ''' checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' The name is copied unconditionally so this instance keeps matching the name the
                ' DataSet and its XML use for the table.
                Me.TableName = table.TableName
                ' CaseSensitive is set only when the source overrides its DataSet's value;
                ' otherwise this table keeps inheriting the setting from whatever DataSet it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, i.e. by culture name, so two CultureInfo
                ' objects for the same culture count as equal and nothing is set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with CaseSensitive and Locale, only a namespace that differs from the
                ' DataSet's is pinned on this table.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default to inherit, so they are
                ' copied as they are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns and rows from info, and
            ''' InitVars must run afterwards so any typed column fields point at the restored
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Count reads Rows.Count on each call, so it includes rows in the Deleted state until
            ''' AcceptChanges removes them; Browsable(false) keeps it out of designer property
            ''' grids.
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
            ''' Default indexer, so table(i) yields a typed row; an index outside 0 to Count - 1
            ''' makes the Rows lookup throw before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoEqtEvtDeclareTrnLookUpRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                    ' pBoEqtEvtDeclareTrnLookUpRow.
                    Return CType(Me.Rows(index),pBoEqtEvtDeclareTrnLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row obtained from NewpBoEqtEvtDeclareTrnLookUpRow; Rows.Add throws if the row
            ''' already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddpBoEqtEvtDeclareTrnLookUpRow(ByVal row As pBoEqtEvtDeclareTrnLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. The table has no columns, so there
            ''' are no values to pass in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddpBoEqtEvtDeclareTrnLookUpRow() As pBoEqtEvtDeclareTrnLookUpRow
                Dim rowpBoEqtEvtDeclareTrnLookUpRow As pBoEqtEvtDeclareTrnLookUpRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnLookUpRow)
                ' An empty value array: assigning it to ItemArray sets no fields, which matches a
                ' table with zero columns.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpBoEqtEvtDeclareTrnLookUpRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so the caller gets a row already in
                ' the Added state.
                Me.Rows.Add(rowpBoEqtEvtDeclareTrnLookUpRow)
                Return rowpBoEqtEvtDeclareTrnLookUpRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no rows, and gets its new instance from
            ''' CreateInstance. That instance is typed, which lets the cast succeed; InitVars then
            ''' rebinds the copy's column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pBoEqtEvtDeclareTrnLookUpDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and Copy machinery; returning the typed class here keeps
            ''' copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBoEqtEvtDeclareTrnLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Binds cached column fields to the table's columns. The lookup table has no columns,
            ''' so the body is empty and Clone and deserialization have nothing to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Builds the column set when the table is created. It adds nothing, which is why rows
            ''' of this table hold no values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It is not part of Rows until passed to
            ''' AddpBoEqtEvtDeclareTrnLookUpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoEqtEvtDeclareTrnLookUpRow() As pBoEqtEvtDeclareTrnLookUpRow
                Return CType(Me.NewRow,pBoEqtEvtDeclareTrnLookUpRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this override, so every row this table creates is the typed row class.
            ''' The casts in the Add, indexer and NewRow members depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoEqtEvtDeclareTrnLookUpRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, for code that asks the table for its
            ''' row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoEqtEvtDeclareTrnLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one. The backing delegate field is checked so no event object is built when nothing
            ''' is listening.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged, so typed listeners see the same Add,
                    ' Change or Commit action as the untyped event.
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowChanged(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied, with the same order: base event first, typed event
            ''' second, typed event only if a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowChanging(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a Delete the row is still in Rows in the Deleted state. Handlers that read its
            ''' column values will get an exception unless they ask for the Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowDeleted(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowDeleting(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table immediately instead of marking it
            ''' Deleted. No pending deletion is left for a later update to see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoEqtEvtDeclareTrnLookUpRow(ByVal row As pBoEqtEvtDeclareTrnLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider method for this table type. It returns a complex
            ''' type whose content is any number of XML Schema elements followed by one diffgram
            ''' element, and it makes sure xs holds the DataSet's schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProEqtBo is created only to read its Namespace and its serializable
                ' schema, so the result does not depend on any live instance.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: elements from the XML Schema namespace, from zero up to
                ' MaxOccurs of Decimal.MaxValue, which the schema object model treats as
                ' unbounded. This leaves room for an inline schema before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only when a matching schema is
                ' known and skips it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: the diffgram element that carries the rows. MinOccurs 1 with
                ' the default MaxOccurs of 1 means exactly one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value ties any serialized table to the DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Records the typed table class name, so a reader of the schema can map the
                ' element back to this table type.
                attribute2.FixedValue = "pBoEqtEvtDeclareTrnLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Obtained before the check, because both the namespace lookup and the byte
                ' comparison need it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas in a set are grouped by target namespace. Only when that namespace is
                ' already present is there a risk of adding a duplicate, so only then are copies
                ' compared.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate in the
                        ' loop is compared against those bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so bytes from a longer earlier
                            ' schema cannot trail after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check avoids the byte scan. For example, 1200 bytes against
                            ' 1180 skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, since Write leaves each
                                ' position at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree. The empty
                                ' body is intended, because ReadByte advances both positions
                                ' inside the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end is taken to mean the schemas are equal. The
                                ' type is then returned without adding dsSchema, so xs keeps a
                                ' single copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit path, including an exception
                        ' from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. The DataSet
                ' schema is then added alongside any other schemas in that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)
            
            ''' <summary>
            ''' Each field holds one column object, and the matching ...Column property returns it.
            ''' The properties read the fields directly, so they have no value until the table's
            ''' setup assigns them.
            ''' </summary>
            Private columnMsterID As Global.System.Data.DataColumn
            
            Private columnFund As Global.System.Data.DataColumn
            
            Private columnStock As Global.System.Data.DataColumn
            
            Private columnFreezeUnit As Global.System.Data.DataColumn
            
            Private columnFreezeDate As Global.System.Data.DataColumn
            
            Private columnKeyinDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Kept as its own field next to columnMsterID; the two refer to different DataColumn
            ''' objects.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like columnqMasterID, this has its own field, separate from columnFund.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each of these fields is an ordinary DataColumn reference, so any column-level
            ''' setting such as type or expression belongs to the DataColumn object, not the field.
            ''' </summary>
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Kept as their own fields and properties like any other column, so they can be
            ''' reached by name in code and in filter expressions.
            ''' </summary>
            Private columnExpr4 As Global.System.Data.DataColumn
            
            Private columnExpr5 As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The last field in the list. A column added to the table needs both a field here and
            ''' a matching property below to be reachable this way.
            ''' </summary>
            Private columnFreeze As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor used when the table is created on its own or by the DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is fixed here. The DataSet's table collection and its XML use
                ' this name to find the table.
                Me.TableName = "pvaaEqtBonusFreezeUnitTrnView"
                ' BeginInit and EndInit wrap the column setup, so it is applied as one batch when
                ' EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copying rules as the lookup table's constructor of the same shape. Only
            ''' settings are copied, never columns or rows, so InitClass is not called here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Comparing culture names keeps an identical culture from being stored as an
                ' override on this table.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix is copied even when empty, so the new table always takes the source's
                ' value.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor rebuilds columns and rows from the serialized data. InitVars
            ''' runs after it so the column fields point at those rebuilt columns, not at none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, so callers can pass it to row indexers, Select filters or
            ''' sorting without a name lookup on each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMsterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFund
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStock
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column properties, this returns the field as it is, with no lookup by
            ''' name on each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreezeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyinDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyinDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnqMasterID, a different DataColumn from the one MsterIDColumn returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' The date columns are exposed as plain DataColumn objects. Their DataType is a
            ''' property of the column, not of this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' The last accessor in this group. Like the others it simply returns its backing
            ''' field, so it adds no checks of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
