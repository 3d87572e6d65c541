' Defines two strongly typed DataTable classes nested in the DsProGenFo DataSet, each working with
' its own typed row class instead of plain DataRow. In the first table, the constructors set the
' name and run InitClass between BeginInit and EndInit, and InitClass adds no columns. The row
' hooks (NewRowFromBuilder, GetRowType, CreateInstance) make every row and clone the typed class.
' Base row events are re-raised as typed events. GetTypedTableSchema describes the table to XML
' serialization and registers the DataSet schema in the caller's schema set once. The second table
' exposes its columns (ID, FundName, StockCode, amounts and dates) as DataColumn properties for
' code that needs column objects.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute names the shared GetTypedTableSchema method, so XML
        ''' serialization calls it for this type's schema instead of inferring one from public
        ''' members.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Runs the base DataTable constructor first, so the name and column setup below
                ' act on a fully built table.
                MyBase.New
                Me.TableName = "SELDALIX_SyncAmlataggingToFundGrpAssign"
                ' BeginInit and EndInit bracket InitClass, so column setup counts as one
                ' initialization; InitClass adds nothing here, so the table starts with no
                ' columns.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is set only when the source differs from its DataSet. Otherwise
                ' this table keeps inheriting the value from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two equal cultures
                ' held as different objects do not count as a difference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a check, because they do not
                ' follow the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the table from the serialized data. InitVars runs
                ' next so any cached column references match the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Get
                    ' Casts the row at the index to the typed row class; an index outside 0 to
                    ' Count-1 makes the row collection throw. The cast works because
                    ' NewRowFromBuilder makes every row this type.
                    Return CType(Me.Rows(index),SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below carry the typed row and the change action. They are raised
            ''' from the matching On... overrides after the base DataTable events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                ' Adds a row made by NewSELDALIX_SyncAmlataggingToFundGrpAssignRow. A row already
                ' in this or another table makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                ' Creates, fills and appends a row in one call, then returns it so the caller can
                ' keep a reference.
                Dim rowSELDALIX_SyncAmlataggingToFundGrpAssignRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow = CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                ' The empty value array matches the zero columns created by InitClass, so setting
                ' ItemArray assigns no values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowSELDALIX_SyncAmlataggingToFundGrpAssignRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSELDALIX_SyncAmlataggingToFundGrpAssignRow)
                Return rowSELDALIX_SyncAmlataggingToFundGrpAssignRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast to this typed
                ' class succeeds. InitVars then points the copy at its own columns rather than the
                ' source's.
                Dim cln As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable = CType(MyBase.Clone,SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone and Copy produce this typed class instead of
                ' a plain DataTable.
                Return New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable()
            End Function
            
            ''' <summary>
            ''' Called after deserialization and cloning to rebind column references. This table
            ''' defines no columns, so it has nothing to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called once from the public constructor between BeginInit and EndInit; it adds no
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row
                ' succeeds. The row is detached until it is passed to Rows.Add.
                Return CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every new row, which is what makes each row in this
                ' table the typed class.
                Return New SELDALIX_SyncAmlataggingToFundGrpAssignRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it
                ' allocates row arrays.
                Return GetType(SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event fires first so plain DataTable subscribers run before typed ones.
                ' The typed event is built only when something is subscribed.
                MyBase.OnRowChanged(e)
                ' SELDALIX_SyncAmlataggingToFundGrpAssignRowChangedEvent is the delegate field
                ' Visual Basic creates for the event. A check for Nothing means no event-argument
                ' object is made when no handler is attached.
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base handlers run first, then the typed Changing
                ' event for this row and action if anything is subscribed.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted; the typed event still carries the same
                ' row object.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion. Handlers receive the typed row while its current values
                ' can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so no
                ' deletion is recorded for later updates.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenFo is created only to read its Namespace and schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data. Lax processing validates them only
                ' when a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard is a single required element (MinOccurs 1, MaxOccurs left at
                ' its default of 1) from the DataSet diffgram namespace, which holds the rows.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" attribute carries the DataSet's Namespace, so the
                ' serialized form names the DataSet it belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_SyncAmlataggingToFundGrpAssignDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema is the one xs must contain for the wildcards and
                ' attributes above to resolve.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas for the same target namespace, each is compared with
                ' dsSchema byte by byte, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1, which is reused for every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so bytes from a previous schema
                            ' cannot add to its length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Byte comparison runs only when both written forms are the same
                            ' length, so schemas of different lengths are skipped cheaply.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' at once and xs is not changed.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no candidate matched, so
                ' dsSchema is added to the set here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Same construction order as the first table: base constructor, table name, then
                ' InitClass inside BeginInit and EndInit.
                MyBase.New
                Me.TableName = "TmpFENNODEX_AIMS_TradeImport"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copying rules as the first table's wrapping constructor. Case sensitivity,
            ''' locale and namespace are copied only when they differ from the source's DataSet, and
            ''' the source must belong to a DataSet.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' InitVars runs after the base restores the serialized columns, so the column
                ' fields refer to the restored DataColumn objects.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the stored DataColumn field. It can be used to read
            ''' row values by column object or to name the column in sorting and filtering code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns whatever columnID currently holds, so it reflects the last InitVars
                    ' rebinding after a clone or deserialization.
                    Return Me.columnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the FundName column object itself, not a value; row values are read
                    ' through a row using this column.
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuySellFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuySellFlag
                End Get
            End Property
            
            ''' <summary>
            ''' TradeDate and SettleDate are separate columns, so code that compares the two dates
            ''' reads both through their own properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' Quantity, TotalAmount, TotalAccInt and Brokerage are each exposed separately. Any
            ''' total built from them is computed by callers, not by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalAccInt
                End Get
            End Property
            
            ''' <summary>
            ''' Brokerage is the last column accessor. Like the others, it returns the field bound
            ''' by InitVars, so it refers to this table's own columns after Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerage
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
