' Defines part of a strongly typed ADO.NET DataSet that holds report data, with two nested typed
' DataTables whose rows are created and raised as their own row classes instead of plain DataRow.
' The first table turns each DataTable row event into a matching typed event, builds typed rows
' through NewRowFromBuilder, and supplies an XML schema type for serialization that registers the
' DataSet schema in an XmlSchemaSet once per identical copy. The second table sets its name and
' brackets InitClass between BeginInit and EndInit, can copy table-level settings from an existing
' DataTable, or rebuilds from serialization data, and then exposes each column through a read-only
' property.
#Region "Microsoft.VSDesigner generated code"

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            
            ''' <summary>
            ''' Returns a new detached row already typed; NewRow goes through the NewRowFromBuilder
            ''' override below, so the CType cannot fail, and the row joins the table only once it
            ''' is added to Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this override whenever it makes a row (NewRow, loading,
                ' merging), which is why every row in this table is the typed class and the casts
                ' in the event methods succeed.
                Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells DataTable which row class it holds, so row arrays the table creates itself
                ' are made of the typed row class.
                Return GetType(pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain DataTable.RowChanged event
                ' run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The compiler-generated backing field of the event is Nothing while nobody has
                ' subscribed; testing it skips building the event-args object when no one listens.
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row and e.Action is passed on unchanged, so typed
                    ' handlers see the same action (Add, Change, Commit and so on) as plain ones.
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied; an exception thrown by a plain or typed
                ' handler here propagates out of the edit instead of letting it complete.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so handlers reading its
                ' fields must ask for DataRowVersion.Original or the read throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row still holds its current values, so this is the last point
                ' at which handlers can read them without naming a row version.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                ' Rows.Remove takes the row out of the table outright rather than marking it
                ' Deleted, so no pending delete remains for a later update; it still passes
                ' through the Deleting and Deleted overrides above.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type XmlSerializer uses for this table: a sequence of any
            ''' XSD-namespace elements followed by a diffgram element, tagged with the DataSet
            ''' namespace and the table type name, and it adds the DataSet schema to xs unless an
            ''' equal copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema; it is not returned or kept.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of schema elements,
                ' including none, may come first.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element must
                ' follow the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so serialized data must carry this exact DataSet
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader find which typed table class the XML
                ' belongs to.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what gets registered in xs; the table type only refers to
                ' it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas in the same target namespace, each is compared with
                ' dsSchema as bytes; if one matches, the type is returned without adding a second
                ' copy, which avoids a duplicate schema in the set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams hold the serialized dsSchema and, in turn, each candidate
                    ' schema from xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once before the loop; its bytes are reused for every
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reset to empty before each candidate, so bytes from an earlier
                            ' candidate cannot stay behind when a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot match, so the byte loop runs only for equal
                            ' sizes; for example, a 1200-byte s1 and an 1180-byte candidate are
                            ' skipped without reading.
                            If (s1.Length = s2.Length) Then
                                ' Both positions go back to 0 because the Write calls left them at
                                ' the end of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each ReadByte call advances its own stream by one, so the pair
                                ' moves in step; the loop stops at the end of s1 or after the
                                ' first unequal pair has been read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match is taken when s1's position has reached its length; then
                                ' the schema is already in xs and the method returns before the
                                ' Add below.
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
                ' Reached when xs has no schema in that namespace or no candidate matched, so
                ' dsSchema is added exactly once in that case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Each event uses the typed handler delegate; subscribing to any of them makes the
            ''' compiler-generated backing field non-Nothing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The table name is set before InitClass runs, and BeginInit and EndInit wrap
            ''' InitClass so the table's setup is completed together at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name is the DataTable's TableName, the name the table is found by in a
                ' DataSet's Tables collection and the element name used in its XML.
                Me.TableName = "pvLorvoVexPositionMstHstGetEqtHoldingSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable but no columns or rows;
            ''' table.DataSet must not be Nothing, because each comparison below reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so a table that merely inherited them keeps
                ' inheriting from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, so two CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values
                ' are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used by binary serialization; the base constructor restores the table from info
            ''' first, and InitVars runs only after that restore.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its field as is, with no lookup by name; it gives
            ''' Nothing while the field is unassigned, and callers can pass the returned DataColumn
            ''' to row indexers and IsNull in place of a name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the history date column object; indexing a row with it avoids the spelling
            ''' errors a column name string allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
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
            ''' The purchase, market value and maturity date columns are separate properties, so
            ''' each date is reached by its own DataColumn object rather than by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' The fund code and stock code columns are exposed the same way; the property gives
            ''' the column object, not a value, so a row must still be indexed with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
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
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are two distinct columns with two distinct fields; swapping the
            ''' properties would silently read the wrong values, since both return the same
            ''' DataColumn type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are separate columns; each property returns only its own
            ''' field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueSC, MarketValueFC and RefMarketValueFC are three separate columns, each
            ''' returned from its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the exchange rate column object; the property does no conversion of its own
            ''' and the values stay in the rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The stock gains columns (unrealised, DR, CR) and the exchange gains columns below
            ''' are read through separate properties, each bound to its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' The T-prefixed columns from here on are also plain column objects, returned exactly
            ''' as held in their fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the ratio column object as stored; no value in it is computed by this
            ''' property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' The accrued interest column and its DR and CR counterparts below are three separate
            ''' DataColumn objects, each with its own property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' Last column property in this part; like the rest it only returns its field and
            ''' changes no state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
#End Region
