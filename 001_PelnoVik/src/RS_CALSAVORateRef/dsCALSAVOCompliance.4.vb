' Defines typed ADO.NET DataTables nested in the dsCALSAVOCompliance DataSet: one holds fund-group
' rows keyed by a single code, the other holds stock attribute rows keyed by stock code, limit
' type and attribute together. InitClass builds the columns and constraints and stores the columns
' in fields; after cloning or deserialization those fields are bound again by column name. Typed
' add, find, remove and new-row helpers cast between DataRow and the typed row classes. The typed
' row classes are safe to cast to because NewRowFromBuilder creates every row. Row change and
' delete notifications from the base DataTable are raised again as typed events, but only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        Inherits System.Data.DataSet
        
        Partial Public Class _Limit_FundGrpCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _Limit_FundGrpCalsavoRow)
            
            ''' <summary>
            ''' Builds the four columns in the order qFundGrpCode, FundGrpName, KeyInDate, KeyInBy.
            ''' That order fixes each column's ordinal, so any positional access such as ItemArray
            ''' must follow it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnFundGrpName = New DataColumn("FundGrpName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpName)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this constraint the table's primary key on qFundGrpCode.
                ' That lets Rows.Find locate a row by that one value, and it makes adding a second
                ' row with an equal code raise a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode}, true))
                Me.columnqFundGrpCode.AllowDBNull = false
                Me.columnqFundGrpCode.Unique = true
                ' Setting a code longer than 15 characters throws instead of being truncated.
                Me.columnqFundGrpCode.MaxLength = 15
                Me.columnFundGrpName.AllowDBNull = false
                Me.columnFundGrpName.MaxLength = 100
                ' KeyInDate is a DateTime column, so it has no MaxLength. A new row left without a
                ' value here holds DBNull, and adding it to the table fails with a
                ' NoNullAllowedException.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_FundGrpCalsavoRow() As _Limit_FundGrpCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The returned row
                ' is detached and takes no part in constraints until it is added to Rows.
                Return CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base DataTable calls this whenever it creates a row, including while loading
                ' or merging data. As a result, every row the table holds is the typed class, and
                ' the casts in the event overrides rely on that.
                Return New _Limit_FundGrpCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which class its rows are, so rows it hands back can be
                ' cast to the typed class.
                Return GetType(_Limit_FundGrpCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event are
                ' notified before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The Event-suffixed name is the delegate field that backs the event. Testing it
                ' skips building the typed event arguments when nobody is listening.
                If (Not (Me._Limit_FundGrpCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowChanged(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied. An exception thrown by a handler of either
                ' event propagates back to the code that is changing the row.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_FundGrpCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowChanging(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs, e.Row is in the Deleted state. Handlers must read its
                ' values through DataRowVersion.Original, because reading the current version
                ' throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_FundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowDeleted(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The row is still readable here, because deletion has not been applied yet.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_FundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpCalsavoRowDeleting(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
                ' Rows.Remove detaches the row at once and leaves no pending delete. A later
                ' database update therefore does not see it, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized. The content is
            ''' any number of elements in the XML Schema namespace, that is, the inline schema. It
            ''' is followed by at least one element in the diffgram namespace, which matches how a
            ''' DataTable writes itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue expresses an unbounded count. Lax
                ' processing validates only elements whose schema is known.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and the typed table class
                ' name. Because of them, the schema identifies which typed table the XML belongs
                ' to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_FundGrpCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, the loop below
                ' checks whether one of them is byte-for-byte the same as the DataSet schema. If
                ' one is, the schema is not added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once. Each candidate is written into
                        ' s2, which SetLength(0) empties on every pass so that no bytes from an
                        ' earlier candidate remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' comparison runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first differing byte. For example, with two 100-byte streams
                                ' that differ at byte 40, the loop exits with s1.Position at 40
                                ' rather than 100, so no match is reported. Identical streams run
                                ' to 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without touching the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent or no existing schema is
                ' byte-identical. The DataSet schema is then added to the shared set before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_StockAttributeDataTable
            Inherits System.Data.TypedTableBase(Of _Limit_StockAttributeRow)
            
            ''' <summary>
            ''' Together with the four fields below, this holds a reference to one of the table's
            ''' columns. InitClass sets them when it builds the columns, and InitVars sets them
            ''' again by name. The column properties return these fields directly.
            ''' </summary>
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnLimitType As System.Data.DataColumn
            
            Private columnAttribute As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then builds the columns inside BeginInit and EndInit, so the
            ''' table completes its initialization as one step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_StockAttribute"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
            ''' Namespace are copied only where they differ from the owning DataSet, so otherwise
            ''' they keep following the DataSet. The table must belong to a DataSet, or reading
            ''' table.DataSet fails. This constructor builds no columns and leaves the column fields
            ''' unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the column fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so Count
            ''' can exceed the number of live rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_StockAttributeRow
                Get
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),_Limit_StockAttributeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three below are raised from the On overrides further down, and
            ''' only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowChanging As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowChanged As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowDeleting As _Limit_StockAttributeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttributeRowDeleted As _Limit_StockAttributeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
                ' Rows.Add throws if the row already belongs to a table, if a non-null column is
                ' unset, or if its key triple duplicates an existing row.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_StockAttributeRow(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_StockAttributeRow
                Dim row_Limit_StockAttributeRow As _Limit_StockAttributeRow = CType(Me.NewRow,_Limit_StockAttributeRow)
                ' The values must follow the column ordinals set in InitClass: code, limit type,
                ' attribute, key-in date, key-in by. A value placed in the wrong position lands in
                ' the wrong column, or fails the type conversion for KeyInDate.
                Dim columnValuesArray() As Object = New Object() {qStockCode, LimitType, Attribute, KeyInDate, KeyInBy}
                ' Assigning ItemArray applies type conversion and the 50-character limits. If
                ' Rows.Add then fails on a duplicate key, the row stays detached and nothing is
                ' returned.
                row_Limit_StockAttributeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_StockAttributeRow)
                Return row_Limit_StockAttributeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeLimitTypeAttribute(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String) As _Limit_StockAttributeRow
                ' Rows.Find searches on the primary key that Constraint1 defines. The three values
                ' must be passed in that constraint's column order. It returns Nothing when no row
                ' matches, and CType passes Nothing through unchanged.
                Return CType(Me.Rows.Find(New Object() {qStockCode, LimitType, Attribute}),_Limit_StockAttributeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and it obtains the new table
                ' through CreateInstance. InitVars then points the clone's fields at the clone's
                ' own columns.
                Dim cln As _Limit_StockAttributeDataTable = CType(MyBase.Clone,_Limit_StockAttributeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Cloning and copying create their new table through this override, which keeps
                ' copies of the table typed.
                Return New _Limit_StockAttributeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A name with no matching column leaves its field
                ' as Nothing rather than throwing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column order defined here, from qStockCode through KeyInBy, is the ordinal
                ' order that the positional values array in Add_Limit_StockAttributeRow depends
                ' on.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnLimitType = New DataColumn("LimitType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnAttribute = New DataColumn("Attribute", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes the three columns a composite primary key. The same
                ' stock code may appear with several limit types or attributes, but a second row
                ' repeating all three values raises a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnLimitType, Me.columnAttribute}, true))
                ' None of the five columns accepts null, and each string column is capped at 50
                ' characters.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnLimitType.AllowDBNull = false
                Me.columnLimitType.MaxLength = 50
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_StockAttributeRow() As _Limit_StockAttributeRow
                ' The row is detached and every column holds DBNull. Since no column allows null,
                ' all five must be set before the row is added.
                Return CType(Me.NewRow,_Limit_StockAttributeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Because every row is created here, the casts to _Limit_StockAttributeRow in the
                ' typed events, indexer and Find cannot fail.
                Return New _Limit_StockAttributeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_StockAttributeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' As in the fund-group table, the base event fires first. The typed event
                ' arguments are built only when a handler exists.
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_StockAttributeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttributeRowChanged(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_StockAttributeRowChangingEvent) Is Nothing) Then
                    ' Handlers run before the change is applied, and an exception from a handler
                    ' reaches the code that is changing the row.
                    RaiseEvent _Limit_StockAttributeRowChanging(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_StockAttributeRowDeletedEvent) Is Nothing) Then
                    ' The deleted row's values can only be read through DataRowVersion.Original at
                    ' this point.
                    RaiseEvent _Limit_StockAttributeRowDeleted(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_StockAttributeRowDeletingEvent) Is Nothing) Then
                    ' The row is still in its prior state here, so its current values can still be
                    ' read.
                    RaiseEvent _Limit_StockAttributeRowDeleting(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
                ' The row is detached immediately and does not remain as a pending delete.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
