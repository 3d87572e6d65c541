' Part of a typed DataSet for bond and reverse-repo data: one typed table's deletion hook,
' row-removal helper and XML schema export, plus strongly typed row classes for several tables.
' Each row class casts and caches its owning typed table when it is constructed. Every property
' then reads and writes through the DataRow indexer, keyed by that table's column objects, so
' column type checks and change events still apply. Most guarded columns pair a getter with an
' Is...Null test and a Set...Null helper. The getter turns a DBNull cast failure into
' StrongTypingException, so callers should test Is...Null before reading. The schema method
' returns a complex type wrapping the dataset and adds the dataset schema to the caller's set
' unless a serialized copy already there passes its byte comparison.
Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
            
            ''' <summary>
            ''' Runs when a row of this table is about to be deleted, before the deletion takes
            ''' effect. The base call comes first so the untyped RowDeleting event and base handling
            ''' still happen. The typed event is then raised with the same DataRowAction and the row
            ''' as its typed class, so handlers can use typed properties instead of column lookups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Testing the event's backing delegate skips building the typed event-args object
                ' when nobody has subscribed.
                If (Not (Me.pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeletingEvent) Is Nothing) Then
                    ' The CType assumes every row of this table is the typed row class; a row of
                    ' any other class would throw InvalidCastException here before any typed
                    ' handler runs.
                    RaiseEvent pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeleting(Me, New pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the table at once, unlike
            ''' DataRow.Delete, which only marks it Deleted, so no pending deletion is left for a
            ''' later adapter update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectP2PHoldingNStaticRow(ByVal row As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized on its
            ''' own, and as a side effect registers the whole dataset schema in xs. The returned
            ''' type carries two fixed attributes and a sequence of two wildcards. The caller gets
            ''' the same type back whether or not the dataset schema was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh, empty dataset instance supplies the namespace and the serializable
                ' schema; no rows from any live dataset are involved.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' First wildcard: elements from the XML Schema namespace, optional (MinOccurs 0)
                ' and repeatable.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matched elements only where a schema for them is known
                ' and accepts them unchecked otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace. MinOccurs is
                ' 1, and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed values let a schema reader match this type to the dataset namespace
                ' and to the table's class name. The name below is a literal, so renaming the
                ' class leaves it unchanged.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable"
                type.Attributes.Add(attribute2)
                ' The items of an XmlSchemaSequence fix the order in which matching elements must
                ' appear, so the schema wildcard comes before the diffgram one.
                type.Particle = sequence
                ' TargetNamespace of this schema is the key for the duplicate check below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing under this namespace yet, the comparison is skipped and
                ' the schema goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the dataset schema once; s2 is reused as the buffer for each
                    ' candidate already registered in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) yields every schema registered under that
                        ' namespace, so several candidates may be compared in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) drops the previous candidate's bytes so the length and
                            ' content checks see only the current candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is a cheap first filter. Example: a 950-byte candidate
                            ' against a 900-byte dataset schema is skipped without reading a byte.
                            If (s1.Length = s2.Length) Then
                                ' Both Write calls left their streams positioned at the end, so
                                ' both are rewound before the byte scan.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or a pair of
                                ' bytes differs. ReadByte advances each stream even on the
                                ' differing pair. Example: two 900-byte streams first differing at
                                ' index 10 leave s1.Position at 11, so the test below fails and
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The scan reaching the end of s1 is taken as a match. The type is
                                ' returned at once and the dataset schema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both buffers on every way out, including the early Return
                        ' and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema under this namespace or when no candidate passed
                ' the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodBndValuationCheckingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table, cast once in the constructor from the row's base Table.
            ''' </summary>
            Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly constructs rows, and it must supply a
            ''' DataRowBuilder. The base constructor ties the row to its table, which is why
            ''' Me.Table can be read right after it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder's table is not a
                ' sp_EodBndValuationCheckingDataTable.
                Me.tablesp_EodBndValuationChecking = CType(Me.Table,sp_EodBndValuationCheckingDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pGenerateShadowPortfolioRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owner table, fixed when the row is built and not reassigned afterwards.
            ''' </summary>
            Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
            
            ''' <summary>
            ''' As with the other row classes, the base constructor must run first so Me.Table is
            ''' set before the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the row was built for any other table class.
                Me.tablepGenerateShadowPortfolio = CType(Me.Table,pGenerateShadowPortfolioDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ReverseRepoBondDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Every property below reaches its column through this reference, so the column
            ''' objects always come from the row's own table.
            ''' </summary>
            Private tableReverseRepoBondData As ReverseRepoBondDataDataTable
            
            ''' <summary>
            ''' Builds the row from the table's DataRowBuilder and caches the typed table for the
            ''' property accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableReverseRepoBondData = CType(Me.Table,ReverseRepoBondDataDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads and writes go through the DataRow indexer keyed by the column object. The
            ''' setter is therefore subject to the column's type and constraints and raises the
            ''' table's change events. The getter has no DBNull guard and no IsqMasterIDNull
            ''' companion, so it expects a stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String column like qMasterID: no Is...Null helper, so the getter expects a
            ''' stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell cannot be cast to Decimal. The InvalidCastException is caught and
            ''' rethrown as StrongTypingException naming the column and table, with the original as
            ''' the inner exception. Test IsUnitFaceValueNull first to avoid it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoBondData.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'ReverseRepoBondData' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to this Decimal property stores 0, not DBNull; use
                    ' SetUnitFaceValueNull to clear the cell.
                    Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Date columns in this class have no guard and no null helpers; the getter expects
            ''' a stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.PurchaseDateColumn), Date)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern as PurchaseDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MaturityDateColumn), Date)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull handling as UnitFaceValue: after SetsendFreezeUnitNull,
            ''' IssendFreezeUnitNull returns True and reading this property throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sendFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sendFreezeUnit' in table 'ReverseRepoBondData' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as Double, while MarketValueSC below is Decimal. Visual Basic arithmetic mixing
            ''' the two yields a Double, so MarketValueSC loses its exact base-10 scale.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketPrice() As Double
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MarketPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MarketPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal getter with no Is...Null helper, so it expects the cell to hold a
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tableReverseRepoBondData.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableReverseRepoBondData.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the cell holds DBNull. Call it before reading UnitFaceValue, whose
            ''' getter throws in that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoBondData.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Writes Convert.DBNull through the indexer; the typed setter cannot produce DBNull,
            ''' so this is the only way here to clear the cell. Example: after this call
            ''' IsUnitFaceValueNull is True and UnitFaceValue throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for sendFreezeUnit; a False result means the Decimal cast in its getter will
            ''' succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IssendFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoBondData.sendFreezeUnitColumn)
            End Function
            
            ''' <summary>
            ''' Clears sendFreezeUnit to DBNull. Writing 0 through the property instead would leave
            ''' IssendFreezeUnitNull False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetsendFreezeUnitNull()
                Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ReverseRepoRDListingDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owner table, cached once so each accessor avoids recasting Me.Table.
            ''' </summary>
            Private tableReverseRepoRDListingData As ReverseRepoRDListingDataDataTable
            
            ''' <summary>
            ''' Same construction rule as the other row classes: the base constructor first, then
            ''' the cast, which throws InvalidCastException for a table of another class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableReverseRepoRDListingData = CType(Me.Table,ReverseRepoRDListingDataDataTable)
            End Sub
            
            ''' <summary>
            ''' ReverseRepoREListingDataRow has columns of the same names, but each row class reads
            ''' through its own table's column objects, so rows of the two tables are not
            ''' interchangeable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String column; there is no IsqCPCodeNull, so the getter expects a stored
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableReverseRepoRDListingData.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoRDListingData.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern as qCPCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell surfaces as StrongTypingException naming Rate and this table; test
            ''' IsRateNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoRDListingData.RateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoRDListingData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Double.NaN written here is stored as a value, not as DBNull, so IsRateNull
                    ' stays False.
                    Me(Me.tableReverseRepoRDListingData.RateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal column: the getter wraps the DBNull cast failure in
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoRDListingData.AmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoRDListingData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Example: row.Amount = Nothing stores 0D, and IsAmountNull stays False;
                    ' SetAmountNull is needed to store DBNull.
                    Me(Me.tableReverseRepoRDListingData.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Date column with no null helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoRDListingData.MaturityDateColumn), Date)
                End Get
                Set
                    Me(Me.tableReverseRepoRDListingData.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when Rate holds DBNull, meaning the Rate getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRateNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoRDListingData.RateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Rate, after which IsRateNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRateNull()
                Me(Me.tableReverseRepoRDListingData.RateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when Amount holds DBNull; check it before reading Amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoRDListingData.AmountColumn)
            End Function
            
            ''' <summary>
            ''' Clears Amount to DBNull through the indexer, which also raises the table's column
            ''' and row change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountNull()
                Me(Me.tableReverseRepoRDListingData.AmountColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class ReverseRepoREListingDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owner table; this class has the most columns here, and every accessor depends
            ''' on this field.
            ''' </summary>
            Private tableReverseRepoREListingData As ReverseRepoREListingDataDataTable
            
            ''' <summary>
            ''' Construction mirrors the other row classes; the cast throws InvalidCastException if
            ''' the builder belongs to another table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableReverseRepoREListingData = CType(Me.Table,ReverseRepoREListingDataDataTable)
            End Sub
            
            ''' <summary>
            ''' Same column name as in ReverseRepoRDListingDataRow, resolved here against this
            ''' table's own column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String column: no Is...Null companion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableReverseRepoREListingData.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String column like qCPCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableReverseRepoREListingData.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Double column; the DBNull case becomes StrongTypingException naming
            ''' ReverseRepoREListingData.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.RateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoREListingData' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.RateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal column; the typed setter cannot store DBNull, so use SetAmountNull
            ''' to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.AmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoREListingData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Date column; no Is...Null helper exists for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableReverseRepoREListingData.MaturityDateColumn), Date)
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal column paired with IsTotalCollateralValueNull and
            ''' SetTotalCollateralValueNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalCollateralValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCollateralValue' in table 'ReverseRepoREListingDat"& _ 
                                "a' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal column; test IsTotalNetMarginValueNull before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalNetMarginValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNetMarginValue' in table 'ReverseRepoREListingData'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike qEventTrxID, qCPCode and SettCurrency, this String column wraps its cast and
            ''' has null helpers. A DBNull cell throws StrongTypingException rather than returning
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFacilityID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.qFacilityIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFacilityID' in table 'ReverseRepoREListingData' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Double column; a DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewMarketValue() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.NewMarketValueColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NewMarketValue' in table 'ReverseRepoREListingData' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded against DBNull like the columns above, but this class has no IsThresholdNull
            ''' or SetThresholdNull. Callers test it with the row's IsNull overloads or by catching
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Threshold() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableReverseRepoREListingData.ThresholdColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Threshold' in table 'ReverseRepoREListingData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableReverseRepoREListingData.ThresholdColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when Rate holds DBNull in this table's row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRateNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.RateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Rate so IsRateNull reports True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRateNull()
                Me(Me.tableReverseRepoREListingData.RateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when Amount holds DBNull; the Amount getter would then throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.AmountColumn)
            End Function
            
            ''' <summary>
            ''' Clears Amount to DBNull; assigning Nothing through the property would store 0
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountNull()
                Me(Me.tableReverseRepoREListingData.AmountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for TotalCollateralValue before its Decimal cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalCollateralValueNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.TotalCollateralValueColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in TotalCollateralValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalCollateralValueNull()
                Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for TotalNetMarginValue; a False result means the getter's cast will not hit
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalNetMarginValueNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears TotalNetMarginValue to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalNetMarginValueNull()
                Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when qFacilityID holds DBNull, in which case its getter throws instead of
            ''' returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFacilityIDNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.qFacilityIDColumn)
            End Function
            
            ''' <summary>
            ''' Writing Nothing through qFacilityID may not produce DBNull, so this helper is the
            ''' direct way to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFacilityIDNull()
                Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for NewMarketValue; a stored NaN is a value, so it reads False here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNewMarketValueNull() As Boolean
                Return Me.IsNull(Me.tableReverseRepoREListingData.NewMarketValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears NewMarketValue to DBNull, after which IsNewMarketValueNull returns True and
            ''' the getter throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNewMarketValueNull()
                Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
