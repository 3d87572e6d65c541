' Defines two strongly typed tables of the dsCALSAVOAccounting DataSet: a settlement-code table
' with 22 non-nullable columns keyed by qSettleCode, and a GL item-code table exposing qGLCode. A
' table gets its columns in one of two ways. A fresh table builds them in InitClass. A cloned or
' deserialized table already has columns, so InitVars only rebinds the cached column fields to
' them by name. Base DataTable row notifications are passed on as typed events carrying the cast
' row. GetTypedTableSchema supplies the XML schema used for serialization and adds the DataSet
' schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOSettlementCodeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSettlementCodeCalsavoRow)
            
            ''' <summary>
            ''' These four events are raised by the OnRowChanging, OnRowChanged, OnRowDeleting and
            ''' OnRowDeleted overrides below, each one after the base handler has run, with the row
            ''' cast to aaDORDAVIOSettlementCodeCalsavoRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowChanging As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowChanged As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleting As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSettlementCodeCalsavoRowDeleted As aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built; it should come from
            ''' NewaaDORDAVIOSettlementCodeCalsavoRow on this table, because DataRowCollection.Add
            ''' rejects a row that belongs to another table, and the qSettleCode unique key rejects
            ''' a duplicate code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSettlementCodeCalsavoRow(qSettleCode As String, qSettleType As String, Description As String, BrokerageBasis As String, Maximum As Double, MaximumLS As Double, Minimum As Double, MinimumLS As Double, Fix1 As Double, Amt1 As Double, Rate1 As Double, Fix2 As Double, Amt2 As Double, Rate2 As Double, Fix3 As Double, Amt3 As Double, Rate3 As Double, Fix4 As Double, Amt4 As Double, Rate4 As Double, KeyInDate As Date, KeyInBy As String) As aaDORDAVIOSettlementCodeCalsavoRow
                Dim rowaaDORDAVIOSettlementCodeCalsavoRow As aaDORDAVIOSettlementCodeCalsavoRow = CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
                ' Values are placed by position, so this array must follow the column order
                ' created in InitClass; if a column is moved there without moving it here, values
                ' land in the wrong columns, e.g. Fix1 would end up in Amt1.
                Dim columnValuesArray() As Object = New Object() {qSettleCode, qSettleType, Description, BrokerageBasis, Maximum, MaximumLS, Minimum, MinimumLS, Fix1, Amt1, Rate1, Fix2, Amt2, Rate2, Fix3, Amt3, Rate3, Fix4, Amt4, Rate4, KeyInDate, KeyInBy}
                rowaaDORDAVIOSettlementCodeCalsavoRow.ItemArray = columnValuesArray
                ' The row is checked against the table's constraints here, so a row that breaks
                ' the null, length or unique-key rules set in InitClass raises an exception and is
                ' not added to Rows.
                Me.Rows.Add(rowaaDORDAVIOSettlementCodeCalsavoRow)
                Return rowaaDORDAVIOSettlementCodeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleCode(qSettleCode As String) As aaDORDAVIOSettlementCodeCalsavoRow
                ' Rows.Find searches by primary key, which is qSettleCode because Constraint1 is
                ' created as a primary key in InitClass; it returns Nothing when no row has that
                ' code.
                Return CType(Me.Rows.Find(New Object() {qSettleCode}),aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, but
                ' the copy's cached column fields start out empty until InitVars binds them to the
                ' copied columns.
                Dim cln As aaDORDAVIOSettlementCodeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSettlementCodeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base DataTable operations such as Clone create this typed subclass instead
                ' of a plain DataTable, so the CType in Clone succeeds.
                Return New aaDORDAVIOSettlementCodeCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqSettleCode = MyBase.Columns("qSettleCode")
                Me.columnqSettleType = MyBase.Columns("qSettleType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnBrokerageBasis = MyBase.Columns("BrokerageBasis")
                Me.columnMaximum = MyBase.Columns("Maximum")
                Me.columnMaximumLS = MyBase.Columns("MaximumLS")
                Me.columnMinimum = MyBase.Columns("Minimum")
                Me.columnMinimumLS = MyBase.Columns("MinimumLS")
                Me.columnFix1 = MyBase.Columns("Fix1")
                Me.columnAmt1 = MyBase.Columns("Amt1")
                Me.columnRate1 = MyBase.Columns("Rate1")
                Me.columnFix2 = MyBase.Columns("Fix2")
                Me.columnAmt2 = MyBase.Columns("Amt2")
                Me.columnRate2 = MyBase.Columns("Rate2")
                Me.columnFix3 = MyBase.Columns("Fix3")
                Me.columnAmt3 = MyBase.Columns("Amt3")
                Me.columnRate3 = MyBase.Columns("Rate3")
                Me.columnFix4 = MyBase.Columns("Fix4")
                Me.columnAmt4 = MyBase.Columns("Amt4")
                Me.columnRate4 = MyBase.Columns("Rate4")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that fixes their ItemArray positions: first the
                ' four text fields, then the Maximum/Minimum pairs, then Fix, Amt and Rate for
                ' tiers 1 to 4, and finally KeyInDate and KeyInBy.
                Me.columnqSettleCode = New DataColumn("qSettleCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleCode)
                Me.columnqSettleType = New DataColumn("qSettleType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnBrokerageBasis = New DataColumn("BrokerageBasis", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageBasis)
                Me.columnMaximum = New DataColumn("Maximum", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaximum)
                Me.columnMaximumLS = New DataColumn("MaximumLS", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaximumLS)
                Me.columnMinimum = New DataColumn("Minimum", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinimum)
                Me.columnMinimumLS = New DataColumn("MinimumLS", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinimumLS)
                Me.columnFix1 = New DataColumn("Fix1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix1)
                Me.columnAmt1 = New DataColumn("Amt1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt1)
                Me.columnRate1 = New DataColumn("Rate1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate1)
                Me.columnFix2 = New DataColumn("Fix2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix2)
                Me.columnAmt2 = New DataColumn("Amt2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt2)
                Me.columnRate2 = New DataColumn("Rate2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate2)
                Me.columnFix3 = New DataColumn("Fix3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix3)
                Me.columnAmt3 = New DataColumn("Amt3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt3)
                Me.columnRate3 = New DataColumn("Rate3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate3)
                Me.columnFix4 = New DataColumn("Fix4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFix4)
                Me.columnAmt4 = New DataColumn("Amt4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmt4)
                Me.columnRate4 = New DataColumn("Rate4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate4)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes Constraint1 the primary key on qSettleCode, which is
                ' what FindByqSettleCode depends on; the Unique setting that follows states the
                ' same rule on the column.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSettleCode}, true))
                ' Every column in this table rejects DBNull, and a new row starts out with DBNull
                ' in each column, so a row made with NewaaDORDAVIOSettlementCodeCalsavoRow must
                ' have every column set before it is added; leaving Rate3 unset, for example,
                ' makes the add fail.
                Me.columnqSettleCode.AllowDBNull = false
                Me.columnqSettleCode.Unique = true
                ' Text length limits are qSettleCode 5, qSettleType 3, Description 500,
                ' BrokerageBasis 1 and KeyInBy 20, so a six-character code such as "ABCDEF" is
                ' rejected.
                Me.columnqSettleCode.MaxLength = 5
                Me.columnqSettleType.AllowDBNull = false
                Me.columnqSettleType.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnBrokerageBasis.AllowDBNull = false
                Me.columnBrokerageBasis.MaxLength = 1
                Me.columnMaximum.AllowDBNull = false
                Me.columnMaximumLS.AllowDBNull = false
                Me.columnMinimum.AllowDBNull = false
                Me.columnMinimumLS.AllowDBNull = false
                Me.columnFix1.AllowDBNull = false
                Me.columnAmt1.AllowDBNull = false
                Me.columnRate1.AllowDBNull = false
                Me.columnFix2.AllowDBNull = false
                Me.columnAmt2.AllowDBNull = false
                Me.columnRate2.AllowDBNull = false
                Me.columnFix3.AllowDBNull = false
                Me.columnAmt3.AllowDBNull = false
                Me.columnRate3.AllowDBNull = false
                Me.columnFix4.AllowDBNull = false
                Me.columnAmt4.AllowDBNull = false
                Me.columnRate4.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSettlementCodeCalsavoRow() As aaDORDAVIOSettlementCodeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the result is already the typed row
                ' class; it is detached, and it joins the table only when passed to
                ' AddaaDORDAVIOSettlementCodeCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this to construct rows; without it, rows would be plain
                ' DataRow objects and every CType to aaDORDAVIOSettlementCodeCalsavoRow in this
                ' class would fail.
                Return New aaDORDAVIOSettlementCodeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class this table holds, matching the type
                ' built in NewRowFromBuilder.
                Return GetType(aaDORDAVIOSettlementCodeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised with the row cast to
                ' aaDORDAVIOSettlementCodeCalsavoRow.
                MyBase.OnRowChanged(e)
                ' The cast relies on every row in this table being created through
                ' NewRowFromBuilder, which makes each row the typed class.
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanged(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs before the typed event is raised, so handlers of the
                ' untyped RowChanging event see the change first.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowChanging(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleted(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' As with the other overrides, the untyped RowDeleting event fires before the
                ' typed one, and both fire before the row is marked deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOSettlementCodeCalsavoRowDeleting(Me, New aaDORDAVIOSettlementCodeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSettlementCodeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSettlementCodeCalsavoRow(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow)
                ' DataRowCollection.Remove deletes the row and accepts that change at once, so the
                ' row is gone from Rows and no Deleted-state row is left behind.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for when this table
                ' is serialized, and makes sure the DataSet schema it refers to is in the schema
                ' set xs.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The sequence accepts zero or more lax-validated elements from the XML Schema
                ' namespace, followed by at least one lax-validated element from the diffgram
                ' namespace.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet's namespace and this table's type
                ' name on the schema type.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSettlementCodeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is made only when xs already holds schemas for the same target
                ' namespace. The DataSet schema is written once to s1, and each existing schema is
                ' written in turn to s2; if any of them matches byte for byte, the method returns
                ' early without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is emptied before each candidate is written, so its length
                            ' reflects only the schema being compared now.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Checking length first skips the byte scan for schemas that cannot
                            ' match; e.g. with s1 at 1200 bytes, a 1180-byte candidate is skipped
                            ' at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream while they are equal. The loop
                                ' ends either at the end of s1 or at the first differing pair; at
                                ' a mismatch the read has already moved s1 forward, but past a
                                ' position before its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched; e.g. 1200
                                ' matching bytes leave s1.Position at 1200, equal to s1.Length, so
                                ' the schema is already present.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none of them matched, so the
                ' DataSet schema is added; the same type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetGLItemCodeDataTable
            Inherits TypedTableBase(Of sp_GetGLItemCodeRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before BeginInit, and InitClass runs between BeginInit and
                ' EndInit, so the columns and constraints are built as one initialization.
                MyBase.New
                Me.TableName = "sp_GetGLItemCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As DataColumn
                Get
                    ' Returns the cached field set by InitVars, so it is Nothing on a table whose
                    ' columns were never bound.
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) keeps this row count out of designer property lists; the
                    ' value is simply Rows.Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetGLItemCodeRow
                Get
                    ' Casts the row at a zero-based index; an index outside 0 to Count - 1 makes
                    ' the Rows indexer throw IndexOutOfRangeException.
                    Return CType(Me.Rows(index),sp_GetGLItemCodeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
