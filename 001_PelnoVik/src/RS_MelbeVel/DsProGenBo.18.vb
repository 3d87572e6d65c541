' Defines part of the typed DataSet DsProGenBo: a one-column table of fund codes and the start of
' a wider transaction table, each with typed row access. Rows are built through NewRow, which
' calls NewRowFromBuilder, so every row in a table is its typed row class. The row change hooks
' call the base DataTable first and then re-raise typed events to any subscribers. Clone and the
' serialization constructor both rely on InitVars to bind the column fields to the columns by
' name. GetTypedTableSchema describes a table for XML serialization and adds the DataSet schema to
' the caller's schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable has handled the change, and only
            ''' when a handler is attached; handlers receive the row already cast to the typed row
            ''' class together with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state; reading current
            ''' values at that point throws a DeletedRowInaccessibleException, so handlers should
            ''' read DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller has already filled in, which lets the values be set one
            ''' at a time before the table's constraints are checked on Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                ' The row must come from
                ' NewpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow of this table. A
                ' row that already belongs to a table cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, returning it so the caller can keep a
            ''' reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal qFundCode As String) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                ' NewRow reaches NewRowFromBuilder, so the cast to the typed row always succeeds
                ' for a row from this table.
                Dim rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                ' The array is positional and must follow the column order that InitClass sets up;
                ' this table has only qFundCode, so it has one element.
                Dim columnValuesArray() As Object = New Object() {qFundCode}
                ' Setting ItemArray applies the column rules at once, so a code longer than 15
                ' characters throws here and the detached row is discarded without being added.
                rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow.ItemArray = columnValuesArray
                ' Add enforces AllowDBNull false, so a row whose qFundCode is still empty is
                ' refused with an exception and never reaches the table.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                Return rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            End Function
            
            ''' <summary>
            ''' Returns a schema-only copy: the columns are copied but no rows are.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance, so the result is
                ' this typed class and the cast holds.
                Dim cln As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
                ' Without this call the clone's column field would not point at the clone's own
                ' qFundCode column, and the typed column access on the copy would not work.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a new empty table of the same kind, for
            ''' example from Clone and Copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column field by name to a column that already exists. The name lookup
            ''' returns Nothing when no such column exists, so a table rebuilt from a schema without
            ''' qFundCode leaves the field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub
            
            ''' <summary>
            ''' Builds the table's schema from scratch; the column order set here is the order that
            ''' positional value arrays must follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the code appear as a child element, not an attribute,
                ' when the table is written as XML.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' With AllowDBNull false, a row must carry a fund code before it can be added, and
                ' the value cannot later be set back to DBNull.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits the string length and is checked on assignment: a 15-character
                ' code is accepted and a 16-character one throws an ArgumentException.
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema; it is not in Rows until it is passed
            ''' to the Add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this override, which is how every row in the table becomes the typed
            ''' row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds row arrays, for example
            ''' for Select results.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            End Function
            
            ''' <summary>
            ''' Each of the four row hooks runs the base DataTable logic first, so the untyped
            ''' events reach their listeners before the typed event does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached, which
                ' avoids creating an event-args object for every change.
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so an exception from a handler stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here stops the deletion and leaves the row unchanged.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted,
            ''' so the removal is not kept as a pending change for later saving. Removing a row that
            ''' is not in this table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves the XmlSchemaProvider contract: it returns a complex type for the table and
            ''' makes sure the full DataSet schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more inline XML Schema elements;
                ' Decimal.MaxValue stands for unbounded.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' which carries the row data with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes tell a reader which DataSet
                ' namespace and which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of a fresh DsProGenBo is used, so it reflects the declared structure
                ' and not any changes made to a live instance at run time.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has a schema for this target namespace, it is added again only
                ' if no schema there matches this one byte for byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and then compared with
                        ' each candidate schema serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is cleared before each write
                            ' to avoid comparing leftover bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so only equal lengths
                            ' lead to the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs or at the end of
                                ' s1; with two 10-byte streams that differ at byte 4, it stops
                                ' with Position 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the method returns without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when there is no schema for the namespace or none of them matched, so
                ' the DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnCheckTranDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnCheckTranRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the columns are set up as one batch of
            ''' initialization, with the table name set before them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnCheckTran"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table-level settings of an existing table without copying its columns or
            ''' rows. The source table must belong to a DataSet, because its settings are compared
            ''' with those of that DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when the source table overrides it; otherwise this
                ' table keeps inheriting the value from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any check, because a table does
                ' not inherit them from its DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized: the base class restores the columns and rows,
            ''' and InitVars then binds the typed column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the DataColumn held in its field, so callers can use a
            ''' column without naming it by string; the value is only as good as the binding made
            ''' when the table was set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketpriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketprice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketvalueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketvalue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids and designers; the value is the
            ''' same as Rows.Count.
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
            ''' Indexes rows by position and casts each to the typed row; an index outside 0 to
            ''' Count - 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCheckTranRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnCheckTranRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
