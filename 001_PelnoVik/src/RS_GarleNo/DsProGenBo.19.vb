' Defines two strongly typed tables nested in the DsProGenBo DataSet. The first holds rows with a
' single required qFundCode string. New rows pass through NewRowFromBuilder, so every row is the
' typed row class. Row change notifications first run the base DataTable handlers and are then
' raised again as typed events. Clone, CreateInstance and InitVars keep the private column field
' bound to the right table instance, and GetTypedTableSchema describes the table for XML
' serialization while adding the DataSet schema to the caller's schema set no more than once. The
' second table keeps seventeen column fields with read-only accessors, and its constructors either
' build a new table or copy the naming settings of an existing one.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handlers run. It carries the row cast to the
        ''' typed row class and the DataRowAction that caused the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base table has marked the row deleted, so handlers see
        ''' the row in its deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the deletion takes effect, so handlers can still read
        ''' the row's current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already filled. It should come from
        ''' NewpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow on this table, because
        ''' Rows.Add rejects a row that belongs to another table. A row whose qFundCode is still
        ''' null is also refused, because InitClass disallows nulls in that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            ' Adding the row fires the changing and changed notifications with the Add action, and
            ' those also reach the typed events.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow( _
                    ByVal qFundCode As String) As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            ' NewRow goes through NewRowFromBuilder, which always builds the typed row, so this
            ' cast cannot fail.
            Dim rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            ' The values follow column order, and the table has only the qFundCode column, so the
            ' array holds one element. A code longer than 15 characters fails at the ItemArray
            ' assignment because of the MaxLength set in InitClass.
            Dim columnValuesArray() As Object = New Object() {qFundCode}
            rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow.ItemArray = columnValuesArray
            ' Adding happens only after the values are set, so constraint checks see the final
            ' code. A Nothing code leaves the column null, and Rows.Add then rejects it.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            Return rowpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema
            ' into it, so the cast holds. InitVars must then re-read the column from the clone's
            ' own Columns, so the typed field does not point at a column object the clone does not
            ' contain.
            Dim cln As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same class, for
            ' example during Clone. A plain DataTable here would break the cast in Clone.
            Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name in the current Columns collection. The field is Nothing
            ' if no column of that name exists, which matters after cloning or deserialization
            ' brings in a different schema.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Element mapping writes the code as a child element of each row when the table is
            ' serialized to XML.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Every row must carry a fund code. Adding or accepting a row with a null code throws
            ' instead of storing it.
            Me.columnqFundCode.AllowDBNull = false
            ' Strings longer than 15 characters are rejected when they are assigned to the column,
            ' not later when the row is added.
            Me.columnqFundCode.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            ' The returned row is detached. It does not appear in Rows or raise events until it is
            ' passed to the Add method.
            Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every path through NewRow ends here, which is why the casts in the event overrides
            ' and the typed accessors can assume the typed row class.
            Return New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use when it creates typed row arrays, such
            ' as the results of Select.
            Return GetType(pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ' subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanged(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is committed, so handlers see the row while the change is
            ' still in progress.
            RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChanging(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed Deleted event fires with the same row
            ' and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleted(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is still intact here, which lets typed Deleting handlers inspect its values
            ' before it is marked deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowDeleting(Me, New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it deleted. No
            ' pending delete remains to be sent back to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds an XML schema complex type for this table, made of a wildcard sequence plus
            ' two fixed attributes. It also makes sure the DataSet's own schema is present in the
            ' caller's schema set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' is the inline schema that may come before the data. Lax processing validates them
            ' only where a matching definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element. It keeps the default
            ' MaxOccurs of one because its MaxOccurs is not changed.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the DataSet's namespace so a reader can tie the serialized table to the
            ' right typed DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes the table type name so a reader knows which typed table class the data belongs
            ' to.
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Takes the DataSet's full schema. It is either matched against a schema already in
            ' the set or added at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison only runs when the set already holds schemas for the DataSet's target
            ' namespace. Otherwise the code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once. Each candidate schema is then
                    ' written into s2, which SetLength(0) empties before every write.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for any candidate whose
                        ' serialized size differs.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the end of s1
                            ' or at the first unequal pair. For two identical 300-byte schemas,
                            ' the loop runs 300 times and leaves s1.Position at 300.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A match means an equal schema is already registered, so the type
                                ' is returned without adding a second copy to the set.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the method returns
                    ' early from inside the loop or an exception is thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or no candidate matched. In that
            ' case the DataSet schema is added before the type is returned.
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
        ''' These column fields are filled by the InitClass or InitVars calls in the constructors.
        ''' They are exposed unchanged through the matching read-only Column properties and stay
        ''' Nothing until one of those calls has run.
        ''' </summary>
        Private columnPerc As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnMarketprice As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnMarketvalue As Global.System.Data.DataColumn
        
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnCheckTran"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The case sensitivity is copied only when the source overrides its DataSet's setting.
            ' Otherwise this table keeps inheriting the setting from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so the locale is copied only when the
            ' source table's culture differs from its DataSet's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' As with case sensitivity and locale, the namespace is copied only when the source
            ' differs from its DataSet, leaving the inherited default in place otherwise.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without condition, whatever the DataSet's
            ' values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following Column properties return the stored DataColumn objects. They are
        ''' useful wherever a DataColumn is needed instead of a typed row value, and each returns
        ''' Nothing if its column is not bound.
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
        ''' Count is the same as Rows.Count. Browsable(false) keeps it out of property grids, so it
        ''' does not show up next to the column settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCheckTranRow
            Get
                ' An index outside 0 to Count minus 1 throws. The cast relies on every row being a
                ' pLorvoVexPositionTrnCheckTranRow.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnCheckTranRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
