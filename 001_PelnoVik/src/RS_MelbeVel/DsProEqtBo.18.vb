' This code maps two tables of the DsProEqtBo DataSet to typed classes: the end of the
' handling-fee table class and all of the freeze-log table class. In the freeze-log table, the
' constructor runs InitClass to build the columns and the F_ID key. InitVars re-reads the cached
' column fields by name after cloning or deserialization. NewRowFromBuilder makes every new row a
' typed row, so the casts in Item, the Add and Find methods and the event overrides succeed. Each
' row-event override calls the base handler first and then raises a typed event.
' GetTypedTableSchema gives XML serialization a table type and registers the DataSet schema in the
' caller's schema set.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml.Schema

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class aaEQTHandlingFeeCalsavoDataTable
            Inherits TypedTableBase(Of aaEQTHandlingFeeCalsavoRow)
            
            ''' <summary>
            ''' The base handler runs first, so handlers of the plain RowDeleting event see the row
            ''' before typed handlers do. The cast assumes every row in this table is the typed row
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaEQTHandlingFeeCalsavoRowDeleting(Me, New aaEQTHandlingFeeCalsavoRowChangeEvent(CType(e.Row,aaEQTHandlingFeeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete,
            ''' which only marks it Deleted. A removed row therefore leaves nothing for a later
            ''' update to delete in the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaEQTHandlingFeeCalsavoRow(ByVal row As aaEQTHandlingFeeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This builds the XML type that describes this table for serialization. The type is a
            ''' sequence of any number of XML Schema elements followed by a diffgram element. Two
            ''' fixed attributes give the DataSet namespace and the table type name. The method also
            ''' makes sure the DataSet's own schema is in the set xs, adding it only when no
            ''' byte-identical copy is found there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema. No data in it is used.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' unbounded, so inline schema elements may be absent or repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once. Its MaxOccurs keeps the default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaEQTHandlingFeeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Schemas are only compared when the set already holds something under the
                ' DataSet's target namespace. Otherwise control falls straight through to the Add
                ' below.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, which is then compared
                        ' against each schema in the set.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate is written. Otherwise bytes
                            ' left over from a longer earlier schema would stay in the stream and
                            ' change its length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot match, so the byte loop runs only
                            ' when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and AndAlso stops
                                ' reading once s1 reaches its end. For two 5-byte streams that
                                ' differ at the second byte, the loop exits with s1.Position at 2,
                                ' so the check below fails and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the set's schema is taken as
                                ' matching, and the type is returned without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent or no candidate matched, so the
                ' DataSet schema is added to the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaEqtFreezeTrnLogDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEqtFreezeTrnLogRow)
            
            ''' <summary>
            ''' These eight fields cache the table's DataColumn objects for the typed properties.
            ''' InitClass sets them when it creates the columns, and InitVars rebinds them by name.
            ''' Until one of the two runs they are Nothing.
            ''' </summary>
            Private columnF_ID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnFreezeUnit As Global.System.Data.DataColumn
            
            Private columnActionDate As Global.System.Data.DataColumn
            
            Private columnFreezeType As Global.System.Data.DataColumn
            
            Private columnKeyinDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaEqtFreezeTrnLog"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies settings from a plain table. CaseSensitive, Locale and
            ''' Namespace are copied only when the source differs from its DataSet, so unchanged
            ''' settings keep following the owning DataSet. The source must belong to a DataSet,
            ''' because table.DataSet is read without a check. Neither columns nor the cached column
            ''' fields are set here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            
            ''' <summary>
            ''' The base constructor restores the columns from serialized data. InitVars must then
            ''' run, or every column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' F_ID is the table's key, generated locally as described in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property F_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnF_ID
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
            Public ReadOnly Property ActionDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActionDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreezeType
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
            ''' Count reads Rows.Count. Browsable(false) keeps it out of designer property lists.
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
            ''' The index goes straight to Rows. An index outside 0 to Count - 1 makes the
            ''' collection throw, and the cast relies on NewRowFromBuilder producing typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtFreezeTrnLogRow
                Get
                    Return CType(Me.Rows(index),aaEqtFreezeTrnLogRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events carry the typed row and the action. The On... overrides below
            ''' raise them after the base event handlers.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtFreezeTrnLogRowChanging As aaEqtFreezeTrnLogRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtFreezeTrnLogRowChanged As aaEqtFreezeTrnLogRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtFreezeTrnLogRowDeleting As aaEqtFreezeTrnLogRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaEqtFreezeTrnLogRowDeleted As aaEqtFreezeTrnLogRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaEqtFreezeTrnLogRow(ByVal row As aaEqtFreezeTrnLogRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaEqtFreezeTrnLogRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal FreezeUnit As Decimal, ByVal ActionDate As Date, ByVal FreezeType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String) As aaEqtFreezeTrnLogRow
                Dim rowaaEqtFreezeTrnLogRow As aaEqtFreezeTrnLogRow = CType(Me.NewRow,aaEqtFreezeTrnLogRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, qFundCode, qStockCode, FreezeUnit, ActionDate, FreezeType, KeyinDate, KeyInBy}
                rowaaEqtFreezeTrnLogRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaEqtFreezeTrnLogRow)
                Return rowaaEqtFreezeTrnLogRow
            End Function
            
            ''' <summary>
            ''' Rows.Find depends on the primary key that Constraint1 sets on F_ID. It returns
            ''' Nothing when no row has that key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByF_ID(ByVal F_ID As Integer) As aaEqtFreezeTrnLogRow
                Return CType(Me.Rows.Find(New Object() {F_ID}),aaEqtFreezeTrnLogRow)
            End Function
            
            ''' <summary>
            ''' After the base Clone, InitVars points the clone's cached fields at the clone's own
            ''' columns, looked up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaEqtFreezeTrnLogDataTable = CType(MyBase.Clone,aaEqtFreezeTrnLogDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaEqtFreezeTrnLogDataTable()
            End Function
            
            ''' <summary>
            ''' DataColumnCollection returns Nothing for a name it does not hold, so a renamed or
            ''' missing column leaves its field and property Nothing rather than failing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnF_ID = MyBase.Columns("F_ID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnActionDate = MyBase.Columns("ActionDate")
                Me.columnFreezeType = MyBase.Columns("FreezeType")
                Me.columnKeyinDate = MyBase.Columns("KeyinDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The order in which columns are added fixes their positions, which
            ''' AddaaEqtFreezeTrnLogRow relies on when it fills ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnF_ID = New Global.System.Data.DataColumn("F_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnF_ID)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionDate)
                Me.columnFreezeType = New Global.System.Data.DataColumn("FreezeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeType)
                Me.columnKeyinDate = New Global.System.Data.DataColumn("KeyinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyinDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this unique constraint the primary key on F_ID, which is
                ' what FindByF_ID searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF_ID}, true))
                Me.columnF_ID.AutoIncrement = true
                ' Seed -1 and step -1 give new rows the keys -1, -2, -3 and so on. These stay
                ' negative, so they differ from any non-negative F_ID loaded into the table.
                Me.columnF_ID.AutoIncrementSeed = -1
                Me.columnF_ID.AutoIncrementStep = -1
                Me.columnF_ID.AllowDBNull = false
                ' A read-only column cannot be assigned once its row has been added to the table,
                ' so F_ID keeps the value it was given.
                Me.columnF_ID.ReadOnly = true
                Me.columnF_ID.Unique = true
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a string longer than MaxLength raises an error. qFundCode allows at
                ' most 15 characters, qStockCode and KeyInBy allow 50, and FreezeType allows a
                ' single character.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnFreezeUnit.AllowDBNull = false
                Me.columnActionDate.AllowDBNull = false
                Me.columnFreezeType.AllowDBNull = false
                Me.columnFreezeType.MaxLength = 1
                Me.columnKeyinDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaEqtFreezeTrnLogRow() As aaEqtFreezeTrnLogRow
                Return CType(Me.NewRow,aaEqtFreezeTrnLogRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this override, so every row the table creates is a typed
            ''' aaEqtFreezeTrnLogRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaEqtFreezeTrnLogRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaEqtFreezeTrnLogRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first and raises the plain RowChanged event. The typed event
            ''' follows with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaEqtFreezeTrnLogRowChanged(Me, New aaEqtFreezeTrnLogRowChangeEvent(CType(e.Row,aaEqtFreezeTrnLogRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Handlers of the typed Changing event run after the base event handlers. An exception
            ''' thrown by either handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaEqtFreezeTrnLogRowChanging(Me, New aaEqtFreezeTrnLogRowChangeEvent(CType(e.Row,aaEqtFreezeTrnLogRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' For a removed row, this typed event is raised after the base event, with the same
            ''' row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaEqtFreezeTrnLogRowDeleted(Me, New aaEqtFreezeTrnLogRowChangeEvent(CType(e.Row,aaEqtFreezeTrnLogRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaEqtFreezeTrnLogRowDeleting(Me, New aaEqtFreezeTrnLogRowChangeEvent(CType(e.Row,aaEqtFreezeTrnLogRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' As with the handling-fee table, the row is removed from the collection rather than
            ''' marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaEqtFreezeTrnLogRow(ByVal row As aaEqtFreezeTrnLogRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
