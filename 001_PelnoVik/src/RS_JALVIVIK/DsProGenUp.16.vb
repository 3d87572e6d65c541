' Two typed tables nested in the DsProGenUp data set are defined here. The
' aaAAAUPricingFeeFormulaCalsavoDataTable members pass each base row event on as a typed event,
' remove rows, and build the XML schema type used when the table is serialized. Building that type
' adds the data set's schema to the caller's schema set unless a byte-identical schema is already
' there. pBoAAAUPricingTrnGetMCRSumDataTable holds fifteen columns, and its rows are looked up by
' the pair qFundCode and qValDate. Its column fields are filled by InitVars after construction,
' cloning or deserialization, and every column accessor depends on that having run.
Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaAAAUPricingFeeFormulaCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAAUPricingFeeFormulaCalsavoRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when NewRow and the row collection create rows.
                ' That is why the CType casts to aaAAAUPricingFeeFormulaCalsavoRow in the event
                ' hooks below succeed.
                Return GetType(aaAAAUPricingFeeFormulaCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first, so the untyped RowChanged handlers fire before the typed
                ' event. The typed event args are built only when at least one handler is
                ' subscribed, which avoids allocating them when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaAAAUPricingFeeFormulaCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaAAAUPricingFeeFormulaCalsavoRowChanged(Me, New aaAAAUPricingFeeFormulaCalsavoRowChangeEvent(CType(e.Row,aaAAAUPricingFeeFormulaCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, with the same base-first order and
                ' subscriber check as OnRowChanged. An exception thrown by a typed handler
                ' propagates out of the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaAAAUPricingFeeFormulaCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaAAAUPricingFeeFormulaCalsavoRowChanging(Me, New aaAAAUPricingFeeFormulaCalsavoRowChangeEvent(CType(e.Row,aaAAAUPricingFeeFormulaCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is in the Deleted state, so handlers that read its current values
                ' through e.Row get a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaAAAUPricingFeeFormulaCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaAAAUPricingFeeFormulaCalsavoRowDeleted(Me, New aaAAAUPricingFeeFormulaCalsavoRowChangeEvent(CType(e.Row,aaAAAUPricingFeeFormulaCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion happens, while the row's current values can still be
                ' read by handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaAAAUPricingFeeFormulaCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaAAAUPricingFeeFormulaCalsavoRowDeleting(Me, New aaAAAUPricingFeeFormulaCalsavoRowChangeEvent(CType(e.Row,aaAAAUPricingFeeFormulaCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaAAAUPricingFeeFormulaCalsavoRow(ByVal row As aaAAAUPricingFeeFormulaCalsavoRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges. The row is dropped
                ' outright and no Deleted row is left behind for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table to XML serialization as a complex type. That type is a
                ' sequence of any number of XML Schema elements followed by one diffgram element,
                ' plus two fixed attributes naming the data set namespace and this table's type
                ' name. As a side effect, the data set's schema is put into xs so that references
                ' to it resolve.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenUp is created only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how the schema object model
                ' writes zero-to-unbounded, allowing any number of inline schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element is expected after the schemas.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a document that carries a different namespace attribute
                ' fails validation against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaAAAUPricingFeeFormulaCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This deduplication step runs only when xs already holds schemas with the data
                ' set's target namespace. The data set schema is written once into s1, and each
                ' candidate is written into s2 for comparison. Adding the same schema twice could
                ' make the set report conflicting definitions.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from trailing after the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first so that the byte loop only runs on
                            ' plausible matches.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step. For example, with two 100-byte
                                ' schemas that agree everywhere, the loop stops with s1.Position
                                ' at 100, which equals the length, and the existing schema is
                                ' reused. If they first differ at byte 40, reading that byte
                                ' leaves Position at 41, so this candidate is passed over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already registered, so the type is
                                    ' returned without calling xs.Add. The Finally block still
                                    ' closes both streams on this early exit.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the loop returns early, finishes without
                        ' a match, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the namespace was absent from xs or no candidate
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAUPricingTrnGetMCRSumDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetMCRSumRow)
            
            ''' <summary>
            ''' Each column field is a cached reference that InitVars sets by looking the column up
            ''' by name. The fields stay Nothing until InitVars runs, and the matching Column
            ''' properties return them as they are.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqValDate As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnMCR As Global.System.Data.DataColumn
            
            Private columnNAVBF As Global.System.Data.DataColumn
            
            Private columnGains As Global.System.Data.DataColumn
            
            Private columnClassCapFXAdj As Global.System.Data.DataColumn
            
            Private columnFeeToday As Global.System.Data.DataColumn
            
            Private columnCapitalToday As Global.System.Data.DataColumn
            
            Private columnClassGains As Global.System.Data.DataColumn
            
            Private columnClassDistribution As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnNAVBFFXGains As Global.System.Data.DataColumn
            
            Private columnRoundingAdj As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built. InitClass runs between
                ' BeginInit and EndInit, so the columns and constraints are created inside the
                ' table's initialization bracket.
                MyBase.New
                Me.TableName = "pBoAAAUPricingTrnGetMCRSum"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an untyped table, but only where they differ
                ' from that table's DataSet, so that inherited values stay inherited.
                ' table.DataSet must not be Nothing, or the comparisons throw. Columns and rows
                ' are not copied here.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names rather than by reference.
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
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then rebinds the cached column fields to those restored columns;
                ' without it, every Column property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' This and the other Column properties return the fields cached by InitVars.
                    ' They are meant for building expressions, filters and bindings against this
                    ' table's own columns.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqValDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMCR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAVBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassCapFXAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassCapFXAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeToday
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalToday
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassDistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassDistribution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVBFFXGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAVBFFXGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundingAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundingAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' it can exceed the number of rows a user would see.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetMCRSumRow
                Get
                    ' The index goes straight to the row collection, which throws
                    ' IndexOutOfRangeException when it is out of range. The cast holds because
                    ' rows are created through GetRowType.
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnGetMCRSumRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnGetMCRSumRow(ByVal row As pBoAAAUPricingTrnGetMCRSumRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table; otherwise Rows.Add throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnGetMCRSumRow(ByVal qFundCode As String, ByVal qValDate As Date, ByVal qCurrencyCode As String, ByVal ExchgRate As Double, ByVal MCR As Double, ByVal NAVBF As Double, ByVal Gains As Double, ByVal ClassCapFXAdj As Double, ByVal FeeToday As Decimal, ByVal CapitalToday As Decimal, ByVal ClassGains As Decimal, ByVal ClassDistribution As Decimal, ByVal NAV As Decimal, ByVal NAVBFFXGains As Double, ByVal RoundingAdj As Decimal) As pBoAAAUPricingTrnGetMCRSumRow
                ' Creates a detached row, fills it, then attaches it. ItemArray assigns values by
                ' position, so the array order must match the column order. For example, qFundCode
                ' lands in column 0, qValDate in column 1, and RoundingAdj in column 14.
                ' Reordering either side would put values in the wrong columns or fail type
                ' conversion.
                Dim rowpBoAAAUPricingTrnGetMCRSumRow As pBoAAAUPricingTrnGetMCRSumRow = CType(Me.NewRow,pBoAAAUPricingTrnGetMCRSumRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qValDate, qCurrencyCode, ExchgRate, MCR, NAVBF, Gains, ClassCapFXAdj, FeeToday, CapitalToday, ClassGains, ClassDistribution, NAV, NAVBFFXGains, RoundingAdj}
                rowpBoAAAUPricingTrnGetMCRSumRow.ItemArray = columnValuesArray
                ' If qFundCode and qValDate form the primary key, as Find requires, adding a
                ' second row with the same pair throws ConstraintException.
                Me.Rows.Add(rowpBoAAAUPricingTrnGetMCRSumRow)
                Return rowpBoAAAUPricingTrnGetMCRSumRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqValDate(ByVal qFundCode As String, ByVal qValDate As Date) As pBoAAAUPricingTrnGetMCRSumRow
                ' The values must be given in key column order, qFundCode then qValDate. Nothing
                ' is returned when no row matches, and Rows.Find throws MissingPrimaryKeyException
                ' if the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qValDate}),pBoAAAUPricingTrnGetMCRSumRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema but no rows, building the new table through
                ' CreateInstance. Its columns can replace the ones the fresh instance built, so
                ' InitVars looks them up again to point the cached fields at the clone's own
                ' columns.
                Dim cln As pBoAAAUPricingTrnGetMCRSumDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnGetMCRSumDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this when it needs an empty table of the same kind, such as
                ' in Clone, so that the results stay typed instead of plain DataTable.
                Return New pBoAAAUPricingTrnGetMCRSumDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name that no longer exists leaves its field as
                ' Nothing instead of throwing, so renaming a column requires changing the matching
                ' string here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnMCR = MyBase.Columns("MCR")
                Me.columnNAVBF = MyBase.Columns("NAVBF")
                Me.columnGains = MyBase.Columns("Gains")
                Me.columnClassCapFXAdj = MyBase.Columns("ClassCapFXAdj")
                Me.columnFeeToday = MyBase.Columns("FeeToday")
                Me.columnCapitalToday = MyBase.Columns("CapitalToday")
                Me.columnClassGains = MyBase.Columns("ClassGains")
                Me.columnClassDistribution = MyBase.Columns("ClassDistribution")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnNAVBFFXGains = MyBase.Columns("NAVBFFXGains")
                Me.columnRoundingAdj = MyBase.Columns("RoundingAdj")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
