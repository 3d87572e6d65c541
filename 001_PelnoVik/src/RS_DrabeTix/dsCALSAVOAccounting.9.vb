' Defines two typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The first
' declares no columns of its own, and the second holds a single read-only Date column,
' MinRollDate. Rows always come from NewRow, which the base table routes through NewRowFromBuilder
' so that each row is the matching typed row class. The Add helpers fill a row's ItemArray and
' append it to Rows. Base row change and delete notifications are re-raised as typed events, but
' only when a handler is attached. Column fields must be bound by InitClass for a fresh table or
' by InitVars for a cloned or deserialized one before the typed column property returns a column.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
            
            ''' <summary>
            ''' Adds a row without supplying any values: the empty array given to ItemArray sets no
            ''' column, so the row is appended with its defaults and returned for the caller to
            ''' fill.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                Dim rowspCreateFeeAccrualJournalPMEOMRow As spCreateFeeAccrualJournalPMEOMRow = CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
                ' An upper bound of -1 gives a zero-length array.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateFeeAccrualJournalPMEOMRow.ItemArray = columnValuesArray
                ' Attaching the row raises RowChanging and RowChanged with action Add, which the
                ' overrides below forward as typed events.
                Me.Rows.Add(rowspCreateFeeAccrualJournalPMEOMRow)
                Return rowspCreateFeeAccrualJournalPMEOMRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows and builds the copy through
            ''' CreateInstance, which is why the result can be cast back to this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spCreateFeeAccrualJournalPMEOMDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalPMEOMDataTable)
                ' InitVars is called on the copy so that any column fields refer to the clone's
                ' own columns, not to this table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a blank instance of this table, for
            ''' example during Clone, so copies stay strongly typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spCreateFeeAccrualJournalPMEOMDataTable()
            End Function
            
            ''' <summary>
            ''' Empty here, because this class keeps no column fields, so Clone and the other
            ''' callers of InitVars have nothing to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so this table adds no columns during its own setup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until it is
            ''' passed to Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalPMEOMRow() As spCreateFeeAccrualJournalPMEOMRow
                Return CType(Me.NewRow,spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, including NewRow and rows loaded
            ''' by Fill or ReadXml, which is what makes the CType casts to the typed row class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spCreateFeeAccrualJournalPMEOMRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class that the base table works with for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateFeeAccrualJournalPMEOMRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first, so the untyped RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is subscribed,
                ' so the wrapper object is only built when someone listens.
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row, and e.Action passes through unchanged,
                    ' telling the handler whether the row was added, changed, committed and so on.
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanged(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied, so an exception thrown by a handler propagates to
            ''' the code that is making the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowChanging(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after Delete has marked the row Deleted, so handlers can no longer read the
            ''' row's current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleted(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, while its current values are still
            ''' readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualJournalPMEOMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalPMEOMRowDeleting(Me, New spCreateFeeAccrualJournalPMEOMRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalPMEOMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ''' delete is kept for a later update. It throws if the row is not in this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a lax wildcard sequence of schema content
            ''' followed by one diffgram element, plus fixed attributes naming the DataSet namespace
            ''' and this table class. As a side effect it adds the DataSet's schema to xs, unless a
            ''' byte-identical schema for the same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only to supply the namespace and the
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes the first wildcard
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matched elements only when a schema for them is
                ' available, and lets the others through.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from
                ' the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value ties the serialized form to this DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateFeeAccrualJournalPMEOMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is only needed when xs already holds schemas for the same
                ' target namespace. Otherwise the code falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once. Each candidate is written to
                        ' s2, which SetLength(0) empties on every pass.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so only candidates
                            ' of equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream and stops at the end
                                ' of s1 or at the first mismatch. For two 800-byte schemas whose
                                ' 40th bytes differ, the loop stops with Position 40, which is not
                                ' 800, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the schema is already in xs, so the
                                ' type is returned without adding a duplicate.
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
                ' This point is reached only when no identical schema was found, so the DataSet
                ' schema is added for the returned type to resolve against.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualPMEOMPmtJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualPMEOMPmtJournalRow)
            
            ''' <summary>
            ''' Holds the MinRollDate column. It is Nothing until InitClass or InitVars has run.
            ''' </summary>
            Private columnMinRollDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a fresh table named spCreateFeeAccrualPMEOMPmtJournal, with its column
            ''' created by InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualPMEOMPmtJournal"
                ' BeginInit and EndInit bracket the column setup, so the table finishes
                ' initialising only once the column is in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table. The table must belong to a DataSet, because
            ''' that DataSet's settings are read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so a table that merely inherits them keeps inheriting them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, such as en-US against fr-FR, rather
                ' than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' No columns are created here, so columnMinRollDate stays Nothing after this
                ' constructor.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialization info, and
            ''' InitClass is not run because it would add a second MinRollDate column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars then binds the field to the restored column by name.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns Nothing if neither InitClass nor InitVars has bound the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            ''' <summary>
            ''' The count comes from Rows, so it includes rows that are marked Deleted but not yet
            ''' accepted. Browsable(false) hides it from property grids.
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
            ''' This is the default property, so table(i) returns the typed row. An index outside 0
            ''' to Count-1 throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualPMEOMPmtJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateFeeAccrualPMEOMPmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging below with the typed row and its action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanging As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowChanged As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleting As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualPMEOMPmtJournalRowDeleted As spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that was built beforehand, usually with
            ''' NewspCreateFeeAccrualPMEOMPmtJournalRow. Rows.Add throws if the row already belongs
            ''' to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it and appends it in one call. Because the parameter is a Date,
            ''' this overload cannot store a null MinRollDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualPMEOMPmtJournalRow(ByVal MinRollDate As Date) As spCreateFeeAccrualPMEOMPmtJournalRow
                Dim rowspCreateFeeAccrualPMEOMPmtJournalRow As spCreateFeeAccrualPMEOMPmtJournalRow = CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
                ' ItemArray assigns by column position, so element 0 lands in MinRollDate, the
                ' only column InitClass creates.
                Dim columnValuesArray() As Object = New Object() {MinRollDate}
                rowspCreateFeeAccrualPMEOMPmtJournalRow.ItemArray = columnValuesArray
                ' The value is set while the row is still detached, before it joins the table and
                ' the read-only column starts rejecting changes.
                Me.Rows.Add(rowspCreateFeeAccrualPMEOMPmtJournalRow)
                Return rowspCreateFeeAccrualPMEOMPmtJournalRow
            End Function
            
            ''' <summary>
            ''' After the base Clone, InitVars makes columnMinRollDate point at the clone's
            ''' MinRollDate column instead of the original table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spCreateFeeAccrualPMEOMPmtJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualPMEOMPmtJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spCreateFeeAccrualPMEOMPmtJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the column up by name. If no column called MinRollDate exists, Columns returns
            ''' Nothing and so does MinRollDateColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMinRollDate = MyBase.Columns("MinRollDate")
            End Sub
            
            ''' <summary>
            ''' Creates the single column with type Date, no expression, mapped as an XML element,
            ''' and adds it to Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinRollDate)
                ' A read-only column accepts no changes once its row has been added to the table,
                ' so MinRollDate has to be set before the row joins, as the Add helper does.
                Me.columnMinRollDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that is not counted in Count until it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualPMEOMPmtJournalRow() As spCreateFeeAccrualPMEOMPmtJournalRow
                Return CType(Me.NewRow,spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates passes through here, which is what makes the casts in
            ''' Item and in the event overrides valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spCreateFeeAccrualPMEOMPmtJournalRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateFeeAccrualPMEOMPmtJournalRow)
            End Function
            
            ''' <summary>
            ''' Same forwarding pattern as the first table: base handling first, then the typed
            ''' event, only when it has a subscriber.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanged(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied. A handler exception propagates to the caller that
            ''' is changing the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowChanging(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is marked Deleted, so its current values cannot be read inside
            ''' the handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleted(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row's values are still readable, before it is marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateFeeAccrualPMEOMPmtJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualPMEOMPmtJournalRowDeleting(Me, New spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualPMEOMPmtJournalRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
