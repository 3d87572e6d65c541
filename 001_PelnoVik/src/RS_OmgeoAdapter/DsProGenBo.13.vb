' Defines two typed tables nested in the DsProGenBo dataset. The first is the settlement
' master/detail table, which re-raises row events and publishes an XML schema. The second is the
' position lookup table, with six non-null columns keyed by qEventTrxID. Rows enter through the
' Add overloads or NewRow and pass through DataTable's own change pipeline, and each base
' notification is re-raised as a typed event carrying the row cast to its typed class. Column
' fields are cached references set by InitClass at construction and rebound by InitVars after
' deserialization or cloning. Accessors only return those fields, so they are Nothing until one of
' the two has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
        Inherits TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first so DataTable's own RowChanging notification and its
            ' handlers see the change before typed subscribers do. The CType below throws
            ' InvalidCastException if the row is not of the typed row class.
            MyBase.OnRowChanging(e)
            ' An exception thrown by a handler here propagates out of the row operation, so a
            ' subscriber can refuse a pending change by throwing.
            RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanging(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By this point the row is in the Deleted state. Reading its current values through
            ' typed properties throws, so a handler must read the Original version if it needs the
            ' old data.
            RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleted(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting fires before the state change, so handlers can still read the row's current
            ' values here.
            RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleting(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' deleted. A later data adapter update therefore sees no deletion for it, unlike
            ' row.Delete.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table. The type is a
        ''' sequence of any number of XML Schema elements followed by at least one diffgram element,
        ''' plus fixed attributes naming the dataset namespace and this table's type name. The
        ''' method also makes sure the caller's schema set holds the dataset's schema exactly once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A whole dataset is constructed only to read its Namespace and serializable schema,
            ' so each call pays for building every table once.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' XmlSchemaAny has no separate unbounded flag; Decimal.MaxValue is how it expresses
            ' maxOccurs="unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates child content only where a matching declaration is
            ' available and skips it otherwise.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, and MaxOccurs stays at its default
            ' of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettlementMasterDetailSelectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the dataset's target namespace, each one is
            ' compared byte for byte with a fresh serialization, so an identical schema is never
            ' added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is written
                    ' into the reused s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes, so its length
                        ' reflects only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test is a cheap filter: a 4,000-byte dataset schema against a
                        ' 4,012-byte candidate skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams together and stops at the first
                            ' differing byte or at the end of s1. The s1 end check comes first, so
                            ' ReadByte is never called past the end. For example, a mismatch at
                            ' byte 37 leaves s1.Position at 38, which is not equal to the length,
                            ' so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Because both lengths are equal, reaching the end of s1 means every
                            ' byte matched.
                            If (s1.Position = s1.Length) Then
                                ' Returns without adding to the set; the Finally block still
                                ' closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit path: the early return, normal loop
                    ' completion, and an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or none of them is byte-identical to
            ' the dataset schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnLookUpDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
        
        ''' <summary>
        ''' Cached column references used by the typed accessors. They are set in InitClass for new
        ''' tables and rebound by name in InitVars.
        ''' </summary>
        Private columnqEventTrxID As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is the key under which the table is found in a dataset's Tables
            ' collection and the element name used for its rows in XML.
            Me.TableName = "pLorvoVexPositionTrnLookUp"
            ' InitClass runs between BeginInit and EndInit, so columns and the key constraint are
            ' created as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor copies only table-level settings and creates no columns. InitVars
            ' must therefore run once columns exist. The table passed in must belong to a dataset,
            ' or the DataSet comparisons below throw NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its dataset's value, so inherited settings keep following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and constraints from the serialized data.
            ' InitVars then rebinds the cached fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows still holds rows marked Deleted until changes are accepted, so those rows
                ' are included in the count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnLookUpRow
            Get
                ' An index outside 0 to Count minus 1 throws. The cast always succeeds because
                ' this table only creates typed rows.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnLookUpRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowChanging As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowChanged As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowDeleting As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowDeleted As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
            ' The row must come from this table's NewRow or New...Row and must not already belong
            ' to a table; otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnLookUpRow(ByVal qEventTrxID As String, ByVal AccDate As Date, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal TradeDate As Date, ByVal MaturityDate As Date) As pLorvoVexPositionTrnLookUpRow
            ' NewRow creates a detached typed row that carries this table's schema but is not yet
            ' in Rows.
            Dim rowpLorvoVexPositionTrnLookUpRow As pLorvoVexPositionTrnLookUpRow = CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
            ' The values must follow the column order set in InitClass, because ItemArray assigns
            ' them by position.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, AccDate, qFundCode, UnitFaceValue, TradeDate, MaturityDate}
            rowpLorvoVexPositionTrnLookUpRow.ItemArray = columnValuesArray
            ' Constraints are enforced here. Adding qEventTrxID "X1" twice makes the second call
            ' throw ConstraintException, while the first row stays in the table. Values longer
            ' than the column MaxLength are also refused.
            Me.Rows.Add(rowpLorvoVexPositionTrnLookUpRow)
            Return rowpLorvoVexPositionTrnLookUpRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnLookUpRow
            ' Rows.Find searches on the primary key set by Constraint1 and returns Nothing when no
            ' row has that qEventTrxID.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema. The
            ' copy's cached column fields must then be rebound to its own columns by InitVars.
            Dim cln As pLorvoVexPositionTrnLookUpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class makes the base Clone and Copy produce typed tables, so the
            ' cast in Clone succeeds.
            Return New pLorvoVexPositionTrnLookUpDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a column with one of these names is absent, the
            ' matching field becomes Nothing and its accessor returns Nothing.
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order: qEventTrxID, AccDate, qFundCode, UnitFaceValue,
            ' TradeDate, MaturityDate. The ItemArray built in AddpLorvoVexPositionTrnLookUpRow
            ' depends on this order.
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            ' The third argument marks qEventTrxID as the primary key, which is what
            ' FindByqEventTrxID relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' qEventTrxID values may be at most 19 characters long.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnAccDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' qFundCode values may be at most 15 characters long.
            Me.columnqFundCode.MaxLength = 15
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnLookUpRow() As pLorvoVexPositionTrnLookUpRow
            ' The returned row is detached. It must be filled and passed to
            ' AddpLorvoVexPositionTrnLookUpRow before it counts as part of the table.
            Return CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a pLorvoVexPositionTrnLookUpRow. The casts in the
            ' indexer and in the event handlers depend on this.
            Return New pLorvoVexPositionTrnLookUpRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class its rows use, so it can create and type-check
            ' rows of that class.
            Return GetType(pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first. The typed event follows
            ' with the same Action value, such as Add, Change or Commit.
            MyBase.OnRowChanged(e)
            RaiseEvent pLorvoVexPositionTrnLookUpRowChanged(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pLorvoVexPositionTrnLookUpRowChanging(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' As in the settlement table, the row is already Deleted here, so only its Original
            ' version can be read.
            RaiseEvent pLorvoVexPositionTrnLookUpRowDeleted(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexPositionTrnLookUpRowDeleting(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
            ' Detaches the row outright, with the same consequence for later database updates as
            ' the settlement table's Remove method.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
