' Defines typed ADO.NET tables inside the dsCALSAVOAccounting DataSet: a 19-column spRptDEWithDist
' table of dated, per-fund unit, fee and distribution figures, and an fn_GetTrnAccGLCode table of
' per-transaction column references. InitClass creates the columns in a fixed order, and InitVars
' later binds the typed column fields back to those columns by name after cloning or
' deserialization. Rows are created through NewRow, which the base table routes to
' NewRowFromBuilder so that every row is the typed row class. The overridden row-event hooks pass
' each base notification on as a typed event. GetTypedTableSchema supplies the XML schema used
' when a table is serialized on its own, and it adds the DataSet schema to the caller's schema set
' at most once.
Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptDEWithDistDataTable
        Inherits Global.System.Data.TypedTableBase(Of spRptDEWithDistRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted, and only when a handler is
        ''' attached; the arguments carry the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRptDEWithDistRowDeleting As spRptDEWithDistRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion has taken effect, with the same typed
        ''' arguments as the Deleting event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRptDEWithDistRowDeleted As spRptDEWithDistRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row that has already been built; the base collection rejects a row that
        ''' belongs to another table or is already in this one, so create it with
        ''' NewspRptDEWithDistRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call by filling every column positionally, and returns
        ''' the attached typed row so callers can read values back or edit it further.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspRptDEWithDistRow( _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal DE As Double,  _
                    ByVal UDI As Double,  _
                    ByVal YTDDE As Double,  _
                    ByVal Fee As Double,  _
                    ByVal JournalFee As Double,  _
                    ByVal DistAmt As Double,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundDesc As String,  _
                    ByVal TotalUnits As Double,  _
                    ByVal UnitsCreated As Double,  _
                    ByVal UnitsRedeem As Double,  _
                    ByVal UnitsReinvest As Double,  _
                    ByVal UnitsBonus As Double,  _
                    ByVal MngFee As Double,  _
                    ByVal TrusteeFee As Double,  _
                    ByVal ExDistFeeAdj As Double,  _
                    ByVal RFee As Double) As spRptDEWithDistRow
            ' NewRow is routed through NewRowFromBuilder, which always returns spRptDEWithDistRow,
            ' so this cast cannot fail.
            Dim rowspRptDEWithDistRow As spRptDEWithDistRow = CType(Me.NewRow,spRptDEWithDistRow)
            ' The order here must match the order in which InitClass adds the columns, because
            ' ItemArray assigns by ordinal position. For example, index 2 goes to DE and index 18
            ' to RFee. A qFundCode or FundPrefix longer than 15 characters is rejected on
            ' assignment because of MaxLength.
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, DE, UDI, YTDDE, Fee, JournalFee, DistAmt, FundPrefix, FundDesc, TotalUnits, UnitsCreated, UnitsRedeem, UnitsReinvest, UnitsBonus, MngFee, TrusteeFee, ExDistFeeAdj, RFee}
            rowspRptDEWithDistRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, so the typed
            ' Changing and Changed events fire here.
            Me.Rows.Add(rowspRptDEWithDistRow)
            Return rowspRptDEWithDistRow
        End Function
        
        ''' <summary>
        ''' Returns an empty copy with the same schema. InitVars then points the copy's column
        ''' fields at the copy's own columns, so its typed accessors do not refer to the columns of
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spRptDEWithDistDataTable = CType(MyBase.Clone,spRptDEWithDistDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, for example in
        ''' Clone, so that copies stay spRptDEWithDistDataTable instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spRptDEWithDistDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by looking it up by name in Columns. A name that is not present
        ''' leaves that field Nothing, so renaming a column in InitClass requires the same change
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnDE = MyBase.Columns("DE")
            Me.columnUDI = MyBase.Columns("UDI")
            Me.columnYTDDE = MyBase.Columns("YTDDE")
            Me.columnFee = MyBase.Columns("Fee")
            Me.columnJournalFee = MyBase.Columns("JournalFee")
            Me.columnDistAmt = MyBase.Columns("DistAmt")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsReinvest = MyBase.Columns("UnitsReinvest")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnExDistFeeAdj = MyBase.Columns("ExDistFeeAdj")
            Me.columnRFee = MyBase.Columns("RFee")
        End Sub
        
        ''' <summary>
        ''' Creates all 19 columns, with no default values, and adds them in this sequence. That
        ''' sequence fixes the ordinals that the positional ItemArray in AddspRptDEWithDistRow
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnDE = New Global.System.Data.DataColumn("DE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE)
            Me.columnUDI = New Global.System.Data.DataColumn("UDI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDI)
            Me.columnYTDDE = New Global.System.Data.DataColumn("YTDDE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYTDDE)
            Me.columnFee = New Global.System.Data.DataColumn("Fee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFee)
            Me.columnJournalFee = New Global.System.Data.DataColumn("JournalFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalFee)
            Me.columnDistAmt = New Global.System.Data.DataColumn("DistAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistAmt)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsReinvest = New Global.System.Data.DataColumn("UnitsReinvest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReinvest)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnExDistFeeAdj = New Global.System.Data.DataColumn("ExDistFeeAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDistFeeAdj)
            Me.columnRFee = New Global.System.Data.DataColumn("RFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFee)
            ' MaxLength applies only to the string columns. Any assignment of a longer value
            ' throws instead of truncating, so FundDesc accepts at most 350 characters.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefix.MaxLength = 15
            Me.columnFundDesc.MaxLength = 350
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. It is not part of Rows until it is
        ''' passed to AddspRptDEWithDistRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspRptDEWithDistRow() As spRptDEWithDistRow
            Return CType(Me.NewRow,spRptDEWithDistRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this hook to build rows, which is how every row of this table becomes
        ''' spRptDEWithDistRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spRptDEWithDistRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so arrays of rows that the base class
        ''' creates are typed correctly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spRptDEWithDistRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires before the typed
        ''' one. The subscriber check skips building event arguments when nobody listens. For
        ''' example, an add produces e.Action = Add, and an edit of an added row produces Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spRptDEWithDistRowChangedEvent) Is Nothing) Then
                RaiseEvent spRptDEWithDistRowChanged(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed to the row, so a handler that throws can stop the add
        ''' or edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spRptDEWithDistRowChangingEvent) Is Nothing) Then
                RaiseEvent spRptDEWithDistRowChanging(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the deletion notification on as a typed event once the row is in the Deleted
        ''' state or has been removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spRptDEWithDistRowDeletedEvent) Is Nothing) Then
                RaiseEvent spRptDEWithDistRowDeleted(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is deleted, and a handler that throws stops the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spRptDEWithDistRowDeletingEvent) Is Nothing) Then
                RaiseEvent spRptDEWithDistRowDeleting(Me, New spRptDEWithDistRowChangeEvent(CType(e.Row,spRptDEWithDistRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright, which works like Delete followed by
        ''' AcceptChanges. No Deleted-state row remains for a later database update, although the
        ''' Deleting and Deleted events still fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespRptDEWithDistRow(ByVal row As spRptDEWithDistRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XmlSchemaProvider hook for XML serialization. It returns a complex type
        ''' made of a lax wildcard from the XML Schema namespace, with zero to many occurrences,
        ''' followed by one required lax wildcard from the DiffGram namespace. The type also carries
        ''' two fixed attributes that record the DataSet namespace and this table's type name. As a
        ''' side effect, the DataSet schema is registered in the given schema set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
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
            attribute2.FixedValue = "spRptDEWithDistDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The set may already hold schemas for the same target namespace, for example when
            ' several tables of this DataSet are serialized together. The block below avoids
            ' registering an identical copy twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are serialized to memory so they can be compared byte for byte.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only the schemas registered under the DataSet's target namespace are
                    ' candidates for the comparison.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second buffer is reused for each candidate, so it is cleared first
                        ' to keep leftover bytes from an earlier schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter, and only candidates of matching
                        ' length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while their bytes match and stops at
                            ' the end of s1 or at the first difference. For example, if two
                            ' 500-byte schemas differ at byte 120, the loop stops with s1.Position
                            ' at 121, which is not 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are closed on every
                    ' exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists or none matched byte for byte. In
            ' both cases the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fn_GetTrnAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetTrnAccGLCodeRow)
        
        ''' <summary>
        ''' Sets the table name before the columns are built. BeginInit and EndInit bracket
        ''' InitClass so that the columns are created as a single initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fn_GetTrnAccGLCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, but no columns or rows, from an existing table. The source
        ''' table must belong to a DataSet, because each setting is compared with the DataSet's
        ''' value. CaseSensitive, Locale and Namespace are copied only where the table overrides its
        ''' DataSet, while Prefix and MinimumCapacity are always copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their culture names, so two culture objects with the
            ' same name count as equal and nothing is copied.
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
        ''' Used when a serialized table is restored. The base constructor rebuilds the columns from
        ''' the stream, and InitVars then binds the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return the column objects themselves rather than values. They suit
        ''' column lookups on rows, filter expressions and data binding, and each reflects whatever
        ''' InitClass or InitVars last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssestAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssestAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranSCControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranSCControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranSCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranSCNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranCapital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranTI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranExpenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranFXGnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranFXGnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranDbCustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranDbCust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_TranCrCustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_TranCrCust
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' It is hidden from property browsers so that it does not appear as a designable property.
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
        ''' Typed indexer over Rows that casts the row at the given position. An index outside 0 to
        ''' Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetTrnAccGLCodeRow
            Get
                Return CType(Me.Rows(index),fn_GetTrnAccGLCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table, carrying the row as
        ''' fn_GetTrnAccGLCodeRow together with the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetTrnAccGLCodeRowChanging As fn_GetTrnAccGLCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, raised after an add or an edit of a row in this table
        ''' has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetTrnAccGLCodeRowChanged As fn_GetTrnAccGLCodeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
