' Typed ADO.NET table code for the DsProDevBo DataSet: an XML schema provider for one nested
' table, plus a strongly typed DataTable for pGetFWDTrnValCode rows with eighteen columns, their
' constraints and typed accessors. A new table runs BeginInit, then InitClass, which creates the
' columns, stores each one in a private field and sets the key, length and null rules, then
' EndInit. The deserialization constructor and Clone do not create columns; they call InitVars,
' which looks the existing columns up by name and reassigns the same fields. The column fields and
' the table's Columns collection are the shared state, and every typed property, typed Add and
' Find depend on them being kept in sync. The order of columns in InitClass also fixes the
' positions used by the typed Add overload's value array.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits System.Data.DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectDataTable
            Inherits System.Data.TypedTableBase(Of pDEVLorvoVexPositionTrnSelectRow)
            
            ''' <summary>
            ''' Builds the XML Schema complex type that stands for this table when it is serialized.
            ''' The type holds any number of elements from the XSD namespace and at least one
            ''' element from the diffgram namespace, both validated laxly. Two fixed attributes
            ''' record the DataSet namespace and the table type name. The DataSet's own schema is
            ''' then registered in the caller's schema set, unless a schema with the same target
            ''' namespace that serializes to the same bytes is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProDevBo = New DsProDevBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default makes the diffgram wildcard
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pDEVLorvoVexPositionTrnSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is fetched once and used both for the duplicate check and for
                ' the final Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for this target namespace is a byte
                ' comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the DataSet schema written once; each candidate is written into
                        ' s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so leftover bytes from a
                            ' longer earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, because writing leaves
                                ' the position at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops when
                                ' s1 is exhausted or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The type is
                                ' returned without adding the schema again, so repeated calls do
                                ' not register it twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early match return, on
                        ' normal exit and on an exception during Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched, or when the namespace was absent. The
                ' DataSet schema is added and the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetFWDTrnValCodeDataTable
            Inherits System.Data.TypedTableBase(Of pGetFWDTrnValCodeRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass for a new table, or by InitVars after
            ''' deserialization or Clone. Until then it is Nothing.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqVoucherID As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnContractNote As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnSettCurrency As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnqFloatCurrency As System.Data.DataColumn
            
            Private columnqCurrencyPair As System.Data.DataColumn
            
            Private columnfTranRefPrice As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnValCode As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named pGetFWDTrnValCode. BeginInit and EndInit bracket
            ''' InitClass so that the columns and constraints are built in one initialization pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetFWDTrnValCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet's value, so values inherited from the DataSet stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This and the following column properties return the cached fields, so they give
            ''' Nothing if neither InitClass nor InitVars has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As System.Data.DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fTranRefPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the current number of rows. Browsable(false) hides it from designer property
            ''' grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position, cast to the typed row class. An index
            ''' outside the range of Rows throws from the underlying collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetFWDTrnValCodeRow
                Get
                    Return CType(Me.Rows(index),pGetFWDTrnValCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler type that carries a typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetFWDTrnValCodeRowChanging As pGetFWDTrnValCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetFWDTrnValCodeRowChanged As pGetFWDTrnValCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetFWDTrnValCodeRowDeleting As pGetFWDTrnValCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetFWDTrnValCodeRowDeleted As pGetFWDTrnValCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built row. The row must come from this table's NewRow, and Rows.Add
            ''' throws if it breaks a constraint, such as a duplicate or null qEventTrxID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpGetFWDTrnValCodeRow(ByVal row As pGetFWDTrnValCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The parameters map to columns purely by
            ''' position, so their order must match the column order in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpGetFWDTrnValCodeRow(ByVal qEventTrxID As String, ByVal qMasterID As String, ByVal qVoucherID As String, ByVal qTrnCode As String, ByVal ContractNote As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal SettCurrency As String, ByVal qCurrencyCode As String, ByVal qFloatCurrency As String, ByVal qCurrencyPair As String, ByVal fTranRefPrice As Double, ByVal UnitFaceValue As Decimal, ByVal ValCode As String, ByVal TradeDate As Date, ByVal AccDate As Date, ByVal MaturityDate As Date, ByVal NCD As Date) As pGetFWDTrnValCodeRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds.
                Dim rowpGetFWDTrnValCodeRow As pGetFWDTrnValCodeRow = CType(Me.NewRow,pGetFWDTrnValCodeRow)
                ' The eighteen values follow the column order. For example, index 0 is
                ' qEventTrxID, index 11 is the Double fTranRefPrice, index 12 is the Decimal
                ' UnitFaceValue and index 17 is the Date NCD.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qMasterID, qVoucherID, qTrnCode, ContractNote, qFundCode, qStockCode, SettCurrency, qCurrencyCode, qFloatCurrency, qCurrencyPair, fTranRefPrice, UnitFaceValue, ValCode, TradeDate, AccDate, MaturityDate, NCD}
                ' Assigning ItemArray applies the column types and MaxLength limits, so a value
                ' such as a three-character qTrnCode makes the call throw before the row is added.
                rowpGetFWDTrnValCodeRow.ItemArray = columnValuesArray
                ' Adding enforces the non-null rules and the primary key. A second row with the
                ' same qEventTrxID throws here, and nothing is returned.
                Me.Rows.Add(rowpGetFWDTrnValCodeRow)
                Return rowpGetFWDTrnValCodeRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass sets on qEventTrxID. Rows.Find
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pGetFWDTrnValCodeRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pGetFWDTrnValCodeRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained through
            ''' CreateInstance. InitVars then rebinds the typed column fields to the clone's own
            ''' columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pGetFWDTrnValCodeDataTable = CType(MyBase.Clone,pGetFWDTrnValCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pGetFWDTrnValCodeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnNCD = MyBase.Columns("NCD")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' All columns use MappingType.Element, so each value is written as a child element
                ' in XML rather than as an attribute.
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqVoucherID = New System.Data.DataColumn("qVoucherID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnContractNote = New System.Data.DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqFloatCurrency = New System.Data.DataColumn("qFloatCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFloatCurrency)
                Me.columnqCurrencyPair = New System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                Me.columnfTranRefPrice = New System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnValCode = New System.Data.DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' Passing true makes this unique constraint the table's primary key on
                ' qEventTrxID, which FindByqEventTrxID relies on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Together with the key, qEventTrxID must be present and distinct in every row,
                ' and is capped at 19 characters.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode accepts at most two characters.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnContractNote.AllowDBNull = false
                Me.columnContractNote.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency, qCurrencyCode and qFloatCurrency are each capped at three
                ' characters and must be non-null.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqFloatCurrency.AllowDBNull = false
                Me.columnqFloatCurrency.MaxLength = 3
                ' qCurrencyPair is the only column not marked AllowDBNull false, so it may hold
                ' DBNull. Because it is ReadOnly, changing its value on a row already in the table
                ' throws.
                Me.columnqCurrencyPair.ReadOnly = true
                Me.columnqCurrencyPair.MaxLength = 20
                ' The Double, Decimal and Date columns get no MaxLength, only the rule that they
                ' must be present.
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnValCode.AllowDBNull = false
                Me.columnValCode.MaxLength = 50
                ' All four Date columns, TradeDate, AccDate, MaturityDate and NCD, are required.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpGetFWDTrnValCodeRow() As pGetFWDTrnValCodeRow
                Return CType(Me.NewRow,pGetFWDTrnValCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pGetFWDTrnValCodeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetFWDTrnValCodeRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
