' Defines the end of one typed table class and all of a second one, both nested inside the
' DsProEqtBo DataSet. The first part lets BoEqtDivVoucherTrnDataTable drop rows and describe its
' XML schema: it registers the DataSet's schema in a shared XmlSchemaSet unless a byte-identical
' copy is already present. aaEqtBonusFreezeUnitTrnDataTable builds its nine columns and a
' two-column primary key in InitClass, and caches each column in a field that the typed accessors
' read. When the columns come from somewhere else, such as a base clone or a serialization stream,
' InitVars looks the fields up again by column name. Row changes go through the base handlers
' first and are then re-raised as typed events carrying the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoEqtDivVoucherTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtDivVoucherTrnRow)
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, which has the same effect
            ''' as Delete followed by AcceptChanges, so no pending delete stays behind for a later
            ''' save. Use row.Delete instead when the removal must reach the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtDivVoucherTrnRow(ByVal row As BoEqtDivVoucherTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table's XML serialization. It returns an open complex type:
            ''' any XSD-namespace content, then at least one diffgram element, plus fixed attributes
            ''' naming the DataSet namespace and this table's type name. As a side effect it makes
            ''' sure the DataSet's own schema is registered in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A throwaway DsProEqtBo instance is built on every call, only to read its
                ' Namespace and its serializable schema.
                Dim ds As DsProEqtBo = New DsProEqtBo
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of 0 together with Decimal.MaxValue as the maximum makes this wildcard
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once, and MaxOccurs is left at its
                ' default, so it also appears at most once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet's namespace ties this table type to the
                ' schema that is added to xs further down.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtDivVoucherTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison only runs when xs already holds schemas under the same
                ' target namespace; otherwise the code falls through and adds the schema directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and that one buffer is
                        ' compared against every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated first; without
                            ' this, bytes from a longer earlier candidate would remain after the
                            ' current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass. The loop stops when s1
                                ' reaches its end or when a read pair differs, and the body is
                                ' empty because all the work happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is treated as a
                                ' match, and the type is returned without adding dsSchema a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit path, including the
                        ' early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched, or when the namespace was absent from
                ' xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaEqtBonusFreezeUnitTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEqtBonusFreezeUnitTrnRow)
            
            ''' <summary>
            ''' These nine fields hold the table's DataColumn objects. InitClass sets them for a
            ''' freshly built table, and InitVars sets them by name after a clone or
            ''' deserialization. The column properties below return Nothing until one of those two
            ''' has run.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqFreezeID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnFreezeUnit As Global.System.Data.DataColumn
            
            Private columnFreezeDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnKeyinDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and the primary-key
                ' constraint are set up as one initialization batch.
                MyBase.New
                Me.TableName = "aaEqtBonusFreezeUnitTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source table overrides its DataSet's value;
                ' otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, so two culture objects
                ' with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialization stream, so the
                ' cached fields must be rebound by name afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFreezeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFreezeID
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreezeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyinDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyinDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtBonusFreezeUnitTrnRow
                Get
                    ' Indexes straight into Rows, so an index outside 0 to Count - 1 raises the
                    ' collection's exception. The cast holds because NewRowFromBuilder always
                    ' creates aaEqtBonusFreezeUnitTrnRow.
                    Return CType(Me.Rows(index),aaEqtBonusFreezeUnitTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching On overrides below, after
            ''' the base DataTable event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtBonusFreezeUnitTrnRowChanging As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtBonusFreezeUnitTrnRowChanged As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtBonusFreezeUnitTrnRowDeleting As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtBonusFreezeUnitTrnRowDeleted As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaEqtBonusFreezeUnitTrnRow(ByVal row As aaEqtBonusFreezeUnitTrnRow)
                ' The row should come from NewaaEqtBonusFreezeUnitTrnRow on this table. Rows.Add
                ' enforces the primary key and the non-null columns, so a duplicate key pair or a
                ' missing qMasterID, qFreezeID or KeyInBy fails here.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaEqtBonusFreezeUnitTrnRow(ByVal qMasterID As String, ByVal qFreezeID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal FreezeUnit As Decimal, ByVal FreezeDate As Date, ByVal MaturityDate As Date, ByVal KeyinDate As Date, ByVal KeyInBy As String) As aaEqtBonusFreezeUnitTrnRow
                Dim rowaaEqtBonusFreezeUnitTrnRow As aaEqtBonusFreezeUnitTrnRow = CType(Me.NewRow,aaEqtBonusFreezeUnitTrnRow)
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFreezeID, qFundCode, qStockCode, FreezeUnit, FreezeDate, MaturityDate, KeyinDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength.
                ' Uniqueness is checked only by the Rows.Add that follows.
                rowaaEqtBonusFreezeUnitTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaEqtBonusFreezeUnitTrnRow)
                Return rowaaEqtBonusFreezeUnitTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFreezeIDqMasterID(ByVal qFreezeID As String, ByVal qMasterID As String) As aaEqtBonusFreezeUnitTrnRow
                ' The key values must be passed as qFreezeID first and qMasterID second, the order
                ' of the primary-key constraint. The method returns Nothing when no row has that
                ' pair.
                Return CType(Me.Rows.Find(New Object() {qFreezeID, qMasterID}),aaEqtBonusFreezeUnitTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. InitVars then points the copy's fields at the columns the copy
                ' actually holds.
                Dim cln As aaEqtBonusFreezeUnitTrnDataTable = CType(MyBase.Clone,aaEqtBonusFreezeUnitTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone create a typed instance instead of a plain
                ' DataTable.
                Return New aaEqtBonusFreezeUnitTrnDataTable
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqFreezeID = MyBase.Columns("qFreezeID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnFreezeDate = MyBase.Columns("FreezeDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnKeyinDate = MyBase.Columns("KeyinDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFreezeID = New Global.System.Data.DataColumn("qFreezeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFreezeID)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                Me.columnFreezeDate = New Global.System.Data.DataColumn("FreezeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnKeyinDate = New Global.System.Data.DataColumn("KeyinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyinDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the primary key, with qFreezeID as
                ' its first column. That is why Rows.Find and FindByqFreezeIDqMasterID take the
                ' key values in this order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFreezeID, Me.columnqMasterID}, true))
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength is checked when a value is assigned. For example, a 100-character
                ' qMasterID is accepted and a 101-character one is rejected.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFreezeID.AllowDBNull = false
                Me.columnqFreezeID.MaxLength = 19
                ' qFundCode and qStockCode have length limits but still accept DBNull. FreezeUnit
                ' and the three date columns have no rules at all.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                ' KeyInBy is the only non-key column that must be filled, and it is limited to 20
                ' characters.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaEqtBonusFreezeUnitTrnRow() As aaEqtBonusFreezeUnitTrnRow
                ' The new row is detached: it takes the table's schema but is not in Rows until
                ' AddaaEqtBonusFreezeUnitTrnRow is called.
                Return CType(Me.NewRow,aaEqtBonusFreezeUnitTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates goes through this builder, which is what makes the
                ' typed casts elsewhere in the class safe.
                Return New aaEqtBonusFreezeUnitTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable as this table's row type.
                Return GetType(aaEqtBonusFreezeUnitTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so untyped RowChanged subscribers are notified
                ' before typed ones. The typed event is raised only when it has handlers, and it
                ' carries the original e.Action.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaEqtBonusFreezeUnitTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaEqtBonusFreezeUnitTrnRowChanged(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged. It fires before the change is applied, with the row
                ' wrapped in the typed event arguments.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaEqtBonusFreezeUnitTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaEqtBonusFreezeUnitTrnRowChanging(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is already marked Deleted, so handlers that read
                ' its current column values can fail.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaEqtBonusFreezeUnitTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaEqtBonusFreezeUnitTrnRowDeleted(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so handlers can still read its current
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaEqtBonusFreezeUnitTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaEqtBonusFreezeUnitTrnRowDeleting(Me, New aaEqtBonusFreezeUnitTrnRowChangeEvent(CType(e.Row,aaEqtBonusFreezeUnitTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaEqtBonusFreezeUnitTrnRow(ByVal row As aaEqtBonusFreezeUnitTrnRow)
                ' As with the other table's remove method, the row leaves the collection
                ' immediately and no pending delete is kept for a later save.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
