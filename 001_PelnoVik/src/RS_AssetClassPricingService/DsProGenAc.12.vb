' Defines two typed tables nested in the DsProGenAc DataSet: a schema provider for the
' pool-assigned table, and a full typed table for pool transaction rows with eleven columns. The
' schema provider returns a complex type that accepts any XSD content followed by one diffgram
' element. It also registers the DataSet's own schema in the caller's schema set unless a
' byte-identical copy is already there. The BoAAAACPoolDataTrn table builds its columns and
' composite key in InitClass during construction, and InitVars rebinds the cached column fields
' after cloning or deserialization. Row changes pass through the base DataTable, which enforces
' the key and null rules, and are then relayed as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAACFundPoolAssignedGroupByPoolIDRow)
            
            ''' <summary>
            ''' Returns the XML schema complex type that describes this table, and as a side effect
            ''' may add the DataSet's schema to xs. The xs argument is dereferenced, so it must not
            ''' be Nothing. The returned type holds only wildcards and two fixed attributes; the
            ''' real column layout lives in the DataSet schema, which is added to xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As DsProGenAc = New DsProGenAc()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace, with lax validation, so an inline schema may or may not come before
                ' the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace:
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" attribute ties the type to the DataSet's namespace, so a
                ' reader can match the table to the right DataSet schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed "tableTypeName" attribute records the typed table class name, so the
                ' element can be mapped back to this class when read.
                attribute2.FixedValue = "pBoAAAACFundPoolAssignedGroupByPoolIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's serializable schema is the one that gets added to xs, or compared
                ' against what xs already holds.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already has schemas under the same target
                ' namespace; otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once. Each candidate schema is
                        ' then written into s2, which is truncated first so bytes from an earlier
                        ' candidate never remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a candidate without reading any bytes;
                            ' only equal-length serializations are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams in step and stops at the first
                                ' differing byte or at the end of s1. For example, if two 500-byte
                                ' streams differ at the 120th byte, the loop exits with
                                ' s1.Position at 120, which is not 500, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned at once, without adding, so xs never receives a second,
                                ' identical schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from inside the loop, finishes the loop, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line runs when the namespace was absent or no candidate matched byte for
                ' byte, so the DataSet schema is added and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAACPoolDataTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACPoolDataTrnRow)
            
            ''' <summary>
            ''' Cached column references. InitClass fills them when new columns are created, and
            ''' InitVars fills them by name lookup after cloning or deserialization. Until one of
            ''' these runs, each field and the property that exposes it is Nothing.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnqPoolID As Global.System.Data.DataColumn
            
            Private columnPools As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnPoolValue As Global.System.Data.DataColumn
            
            Private columnPoolInvValue As Global.System.Data.DataColumn
            
            Private columnCashBalance As Global.System.Data.DataColumn
            
            Private columnTotTargetVal As Global.System.Data.DataColumn
            
            Private columnCapital As Global.System.Data.DataColumn
            
            Private columnUnit As Global.System.Data.DataColumn
            
            Private columnPoolRatio As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAACPoolDataTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by reference, so
                ' two equal cultures count as the same.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property below returns the cached field. The returned column is usable
            ''' for typed access, expressions or binding only after InitClass or InitVars has set
            ''' that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPoolID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPools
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
            Public ReadOnly Property PoolValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolInvValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolInvValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashBalance
                End Get
            End Property
            
            ''' <summary>
            ''' TotTargetVal, like the other money columns, is a Decimal column; only PoolRatio is
            ''' stored as Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotTargetValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotTargetVal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolRatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the same as Rows.Count. The Browsable(false) attribute hides it from
            ''' designer property grids.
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
            ''' Rows(index) throws when the index is out of range. The cast succeeds because
            ''' NewRowFromBuilder makes every row in this table a BoAAAACPoolDataTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACPoolDataTrnRow
                Get
                    Return CType(Me.Rows(index),BoAAAACPoolDataTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The Changing and Deleting events fire before the base table commits a change, and
            ''' the Changed and Deleted events fire after it; the On... overrides below raise them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACPoolDataTrnRowChanging As BoAAAACPoolDataTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACPoolDataTrnRowChanged As BoAAAACPoolDataTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACPoolDataTrnRowDeleting As BoAAAACPoolDataTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACPoolDataTrnRowDeleted As BoAAAACPoolDataTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table's NewRow. Adding a row whose ValueDate,
            ''' qPoolID and Pools match an existing row breaks the primary key and throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAACPoolDataTrnRow(ByVal row As BoAAAACPoolDataTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go in by position through ItemArray, so the array order must match the column
            ''' order that InitClass creates. For example, PoolRatio is the eleventh value and lands
            ''' in the eleventh column, which is a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAACPoolDataTrnRow(ByVal ValueDate As Date, ByVal qPoolID As String, ByVal Pools As String, ByVal qFundCode As String, ByVal PoolValue As Decimal, ByVal PoolInvValue As Decimal, ByVal CashBalance As Decimal, ByVal TotTargetVal As Decimal, ByVal Capital As Decimal, ByVal Unit As Decimal, ByVal PoolRatio As Double) As BoAAAACPoolDataTrnRow
                Dim rowBoAAAACPoolDataTrnRow As BoAAAACPoolDataTrnRow = CType(Me.NewRow,BoAAAACPoolDataTrnRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, qPoolID, Pools, qFundCode, PoolValue, PoolInvValue, CashBalance, TotTargetVal, Capital, Unit, PoolRatio}
                ' ItemArray converts and checks each value as it is assigned; a string longer than
                ' 15 characters in qPoolID, Pools or qFundCode is rejected here, before the row is
                ' added.
                rowBoAAAACPoolDataTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoAAAACPoolDataTrnRow)
                Return rowBoAAAACPoolDataTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key from the unique constraint in InitClass, with
            ''' values in key order ValueDate, qPoolID, Pools. It returns Nothing when no row
            ''' matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqPoolIDPools(ByVal ValueDate As Date, ByVal qPoolID As String, ByVal Pools As String) As BoAAAACPoolDataTrnRow
                Return CType(Me.Rows.Find(New Object() {ValueDate, qPoolID, Pools}),BoAAAACPoolDataTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the column structure into a new instance from CreateInstance.
            ''' That instance ran InitClass and so holds its own columns, and InitVars rebinds its
            ''' fields to the copied columns, which are found by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAACPoolDataTrnDataTable = CType(MyBase.Clone,BoAAAACPoolDataTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAACPoolDataTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqPoolID = MyBase.Columns("qPoolID")
                Me.columnPools = MyBase.Columns("Pools")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnPoolValue = MyBase.Columns("PoolValue")
                Me.columnPoolInvValue = MyBase.Columns("PoolInvValue")
                Me.columnCashBalance = MyBase.Columns("CashBalance")
                Me.columnTotTargetVal = MyBase.Columns("TotTargetVal")
                Me.columnCapital = MyBase.Columns("Capital")
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPoolRatio = MyBase.Columns("PoolRatio")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqPoolID = New Global.System.Data.DataColumn("qPoolID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                Me.columnPools = New Global.System.Data.DataColumn("Pools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPools)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnPoolValue = New Global.System.Data.DataColumn("PoolValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolValue)
                Me.columnPoolInvValue = New Global.System.Data.DataColumn("PoolInvValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolInvValue)
                Me.columnCashBalance = New Global.System.Data.DataColumn("CashBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashBalance)
                Me.columnTotTargetVal = New Global.System.Data.DataColumn("TotTargetVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTargetVal)
                Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapital)
                Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPoolRatio = New Global.System.Data.DataColumn("PoolRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolRatio)
                ' The final True argument makes this composite constraint the table's primary key,
                ' which both enforces uniqueness of (ValueDate, qPoolID, Pools) and enables
                ' Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqPoolID, Me.columnPools}, true))
                ' None of the eleven columns allow DBNull, so every value must be supplied before
                ' a row can be added; a missing one makes the add fail.
                Me.columnValueDate.AllowDBNull = false
                Me.columnqPoolID.AllowDBNull = false
                ' MaxLength 15 applies to the three string columns, qPoolID, Pools and qFundCode;
                ' assigning a longer string throws.
                Me.columnqPoolID.MaxLength = 15
                Me.columnPools.AllowDBNull = false
                Me.columnPools.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnPoolValue.AllowDBNull = false
                Me.columnPoolInvValue.AllowDBNull = false
                Me.columnCashBalance.AllowDBNull = false
                Me.columnTotTargetVal.AllowDBNull = false
                Me.columnCapital.AllowDBNull = false
                Me.columnUnit.AllowDBNull = false
                Me.columnPoolRatio.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACPoolDataTrnRow() As BoAAAACPoolDataTrnRow
                Return CType(Me.NewRow,BoAAAACPoolDataTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAACPoolDataTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAACPoolDataTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAACPoolDataTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACPoolDataTrnRowChanged(Me, New BoAAAACPoolDataTrnRowChangeEvent(CType(e.Row,BoAAAACPoolDataTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAACPoolDataTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACPoolDataTrnRowChanging(Me, New BoAAAACPoolDataTrnRowChangeEvent(CType(e.Row,BoAAAACPoolDataTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAACPoolDataTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACPoolDataTrnRowDeleted(Me, New BoAAAACPoolDataTrnRowChangeEvent(CType(e.Row,BoAAAACPoolDataTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAACPoolDataTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACPoolDataTrnRowDeleting(Me, New BoAAAACPoolDataTrnRowChangeEvent(CType(e.Row,BoAAAACPoolDataTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACPoolDataTrnRow(ByVal row As BoAAAACPoolDataTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
