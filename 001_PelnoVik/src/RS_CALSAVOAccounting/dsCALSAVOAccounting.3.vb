' Defines strongly typed DataTable classes nested inside the dsCALSAVOAccounting DataSet. One
' table is keyed by qRptGrpID and has five required columns; the other exposes payment-mode
' columns. Rows reach callers as typed row objects because NewRowFromBuilder builds them. Column
' fields are bound by InitClass when a table is constructed and rebound by name through InitVars
' after cloning or deserialization. Base DataTable row notifications are forwarded as typed
' events, and GetTypedTableSchema lets XML serialization describe a table while adding the dataset
' schema to a shared schema set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOFinGroupingCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGroupingCalsavoRow)
            
            ''' <summary>
            ''' Each of these four typed events is raised by the matching On... override below,
            ''' after the base handler has run. Its arguments carry the row cast to
            ''' aaDORDAVIOFinGroupingCalsavoRow and the DataRowAction. An exception thrown from a
            ''' Changing or Deleting handler aborts the change, as with the base DataTable events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGroupingCalsavoRowChanging As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGroupingCalsavoRowChanged As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGroupingCalsavoRowDeleting As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGroupingCalsavoRowDeleted As aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Expects a detached row created by this table, usually through
            ''' NewaaDORDAVIOFinGroupingCalsavoRow. Constraint checks run when the row is added, not
            ''' when it is built.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFinGroupingCalsavoRow(ByVal qRptGrpID As String, ByVal RptGrpDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal IslamDesc As String) As aaDORDAVIOFinGroupingCalsavoRow
                Dim rowaaDORDAVIOFinGroupingCalsavoRow As aaDORDAVIOFinGroupingCalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptGrpID, RptGrpDesc, KeyInDate, KeyInBy, IslamDesc}
                ' Length limits are checked on assignment. For example, an 11-character qRptGrpID
                ' fails here against MaxLength 10, before the row is ever added.
                rowaaDORDAVIOFinGroupingCalsavoRow.ItemArray = columnValuesArray
                ' A qRptGrpID already present in the table makes this Add throw a
                ' ConstraintException from Constraint1, and the row stays detached.
                Me.Rows.Add(rowaaDORDAVIOFinGroupingCalsavoRow)
                Return rowaaDORDAVIOFinGroupingCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptGrpID(ByVal qRptGrpID As String) As aaDORDAVIOFinGroupingCalsavoRow
                ' Rows.Find needs a primary key, which the UniqueConstraint created in InitClass
                ' supplies. If no row has the key, this returns Nothing instead of throwing.
                Return CType(Me.Rows.Find(New Object() {qRptGrpID}),aaDORDAVIOFinGroupingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds its copy through CreateInstance and copies the schema into
                ' it. InitVars then points the typed column fields at the clone's own columns
                ' rather than leaving them unset or pointing at other columns.
                Dim cln As aaDORDAVIOFinGroupingCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGroupingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning this subclass is what lets the base Clone and Copy results be cast
                ' back to aaDORDAVIOFinGroupingCalsavoDataTable.
                Return New aaDORDAVIOFinGroupingCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A name absent from the collection leaves its
                ' field as Nothing, so any later use of that column accessor fails.
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnRptGrpDesc = MyBase.Columns("RptGrpDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnIslamDesc = MyBase.Columns("IslamDesc")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positional order that the
                ' Add overload's ItemArray depends on.
                Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnRptGrpDesc = New DataColumn("RptGrpDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrpDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnIslamDesc = New DataColumn("IslamDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamDesc)
                ' The final True argument makes qRptGrpID the table's primary key. FindByqRptGrpID
                ' depends on this key, and duplicate IDs are rejected because of it.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrpID}, true))
                ' Every column is required. The string length limits are qRptGrpID 10, RptGrpDesc
                ' 50, KeyInBy 20 and IslamDesc 50.
                Me.columnqRptGrpID.AllowDBNull = false
                Me.columnqRptGrpID.Unique = true
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnRptGrpDesc.AllowDBNull = false
                Me.columnRptGrpDesc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnIslamDesc.AllowDBNull = false
                Me.columnIslamDesc.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFinGroupingCalsavoRow() As aaDORDAVIOFinGroupingCalsavoRow
                ' The new row is detached and not counted in the table until it is passed to
                ' AddaaDORDAVIOFinGroupingCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates comes through here, which is why the casts of
                ' NewRow and e.Row to aaDORDAVIOFinGroupingCalsavoRow hold.
                Return New aaDORDAVIOFinGroupingCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This reports the typed row class to the base table, matching the instances that
                ' NewRowFromBuilder creates.
                Return GetType(aaDORDAVIOFinGroupingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first so that ordinary DataTable.RowChanged
                ' subscribers are notified before the typed event. The typed event arguments are
                ' built only when a typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanged(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanging(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleted(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGroupingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleting(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
                ' Rows.Remove takes the row out of the collection entirely rather than marking it
                ' Deleted, so the removed row no longer appears as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type for this table. It is a sequence of two wildcards
                ' plus fixed attributes naming the dataset namespace and the table type, so
                ' serializers can recognise the table.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded MaxOccurs, so any number of elements
                ' from the XML Schema namespace may appear, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one element from the DataSet diffgram namespace is required, which is
                ' where the row data itself is carried.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinGroupingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace does the
                ' code check whether one of them matches the dataset schema. Otherwise it falls
                ' straight through to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate schema is
                        ' written to s2, so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so one stream can be
                            ' reused for every schema in the namespace.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without
                            ' reading it.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first unequal pair of bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read to its end, the candidate is treated as the same
                                ' schema, and the method returns without calling xs.Add, so the
                                ' schema is not registered twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the search returns early,
                        ' throws, or finishes.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched or the namespace was absent, so the
                ' dataset schema is registered in the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
            
            ''' <summary>
            ''' The public constructor sets the table name and builds the columns between BeginInit
            ''' and EndInit, so the table's initialization is completed only after all columns are
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOPaymentModeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the owning DataSet's value, so
                ' an unchanged table keeps following the DataSet default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. A table whose culture matches the
                ' DataSet keeps inheriting the DataSet's Locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since the DataSet has no
                ' value for them to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores schema and rows from the serialized data. InitVars
                ' then binds the typed column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPaymentModeIDColumn() As DataColumn
                Get
                    ' These accessors return the fields cached by the column binding, so each one
                    ' is Nothing until InitClass or InitVars has run.
                    Return Me.columnqPaymentModeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentModeDescColumn() As DataColumn
                Get
                    Return Me.columnPaymentModeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(False) hides Count from designer property grids. The value is the
                    ' live number of entries in Rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPaymentModeCalsavoRow
                Get
                    ' Indexes Rows directly and casts the result to the typed row. An index
                    ' outside 0 to Count - 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),aaDORDAVIOPaymentModeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Like the events of the table above, these typed events carry the row cast to
            ''' aaDORDAVIOPaymentModeCalsavoRow together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowChanging As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowChanged As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
