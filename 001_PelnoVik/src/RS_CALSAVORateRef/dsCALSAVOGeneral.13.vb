' Holds two typed tables of the dsCALSAVOGeneral DataSet: quotation transactions keyed by a unique
' quotation ID, and manager records. Each table builds its columns and constraints in InitClass
' and keeps references to them in private fields. InitVars binds those fields again by column name
' after cloning or deserialization, when the columns already exist. Rows come back cast to the
' table's own row type, which holds because NewRowFromBuilder creates only that type. Row change
' and delete notifications run the base DataTable handler first and are then raised again as typed
' events. GetTypedTableSchema builds the XML schema type for a table and adds the DataSet schema
' to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOQuotationTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
            
            ''' <summary>
            ''' These typed events wrap the DataTable row events and are raised from the OnRow
            ''' overrides below. Each carries the row already cast to FoDORDAVIOQuotationTrnRow, together
            ''' with the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanging As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handler has run, so the row already holds
            ''' its new values when a handler sees it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanged As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked Deleted, so handlers can still
            ''' read its current values here.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleting As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the row is marked Deleted; reading its current values at this point
            ''' throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleted As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' Nothing until InitClass or InitVars has assigned it.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' this can be larger than the number of live quotations.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOQuotationTrnRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast holds because this table
                    ' creates only FoDORDAVIOQuotationTrnRow instances.
                    Return CType(Me.Rows(index),FoDORDAVIOQuotationTrnRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Rows.Add checks the table's constraints, so a row with a null or duplicate
                ' qQuotationID, or with a null required column, throws and is not added. A row
                ' that already belongs to a table is also rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddFoDORDAVIOQuotationTrnRow(ByVal qQuotationID As String, ByVal QuotationDate As Date, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Price As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOQuotationTrnRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid;
                ' the row stays detached until Rows.Add below.
                Dim rowFoDORDAVIOQuotationTrnRow As FoDORDAVIOQuotationTrnRow = CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
                ' The order must match the order in which InitClass adds the columns, from
                ' qQuotationID first to KeyInBy last. Swapping two String arguments, such as
                ' qStockCode and qCPCode, stores each value in the wrong column without any error.
                Dim columnValuesArray() As Object = New Object() {qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price, KeyInDate, KeyInBy}
                ' Setting ItemArray checks each value against its column, so a string longer than
                ' MaxLength throws. For example, qProductType "ABCD" is 4 characters against a
                ' limit of 3.
                rowFoDORDAVIOQuotationTrnRow.ItemArray = columnValuesArray
                ' The unique key is checked here, so a second row with an existing quotation ID
                ' raises ConstraintException and the table is left unchanged.
                Me.Rows.Add(rowFoDORDAVIOQuotationTrnRow)
                Return rowFoDORDAVIOQuotationTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqQuotationID(ByVal qQuotationID As String) As FoDORDAVIOQuotationTrnRow
                ' Find works because InitClass makes qQuotationID the primary key. It returns
                ' Nothing when no row matches; a table with no primary key would throw
                ' MissingPrimaryKeyException instead.
                Return CType(Me.Rows.Find(New Object() {qQuotationID}),FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the cast to this type
                ' holds. It copies the schema but not the rows.
                Dim cln As FoDORDAVIOQuotationTrnDataTable = CType(MyBase.Clone,FoDORDAVIOQuotationTrnDataTable)
                ' In the copy, the columns exist but the private column fields are still unset, so
                ' they must be bound by name before the typed properties return anything.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoDORDAVIOQuotationTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name, so renaming a column in InitClass without
                ' changing the name here leaves the field as Nothing after a clone or
                ' deserialization.
                Me.columnqQuotationID = MyBase.Columns("qQuotationID")
                Me.columnQuotationDate = MyBase.Columns("QuotationDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element when the table is
                ' serialized to XML.
                Me.columnqQuotationID = New DataColumn("qQuotationID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqQuotationID)
                Me.columnQuotationDate = New DataColumn("QuotationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuotationDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqQuotationID relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqQuotationID}, true))
                Me.columnqQuotationID.AllowDBNull = false
                Me.columnqQuotationID.Unique = true
                ' Quotation IDs are limited to 19 characters, so a 20-character ID is rejected
                ' when it is assigned.
                Me.columnqQuotationID.MaxLength = 19
                ' Each column except qQuotationID rejects DBNull but has no default value, so a
                ' row from NewFoDORDAVIOQuotationTrnRow must have every column set before it is
                ' added.
                Me.columnQuotationDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOQuotationTrnRow() As FoDORDAVIOQuotationTrnRow
                ' The row is detached; it joins the table only through
                ' AddFoDORDAVIOQuotationTrnRow or Rows.Add.
                Return CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Rows built by the base table pass through here, which is why every cast to
                ' FoDORDAVIOQuotationTrnRow in this class succeeds.
                Return New FoDORDAVIOQuotationTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use for its typed row arrays.
                Return GetType(FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so the typed event object is created only
                ' when a handler is attached. Because the base call comes first, untyped
                ' RowChanged handlers run before typed ones.
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanged(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same pattern as OnRowChanged, but this runs before the change is applied.
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanging(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Same pattern as OnRowChanged, but e.Row is already marked Deleted at this point.
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleted(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Same pattern as OnRowChanged; the row is not yet marked Deleted here.
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleting(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted as row.Delete would, so no deleted row is left for later change
                ' tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The schema type describes the table as a wrapper. It holds a sequence of any
                ' elements from the XML Schema namespace followed by a diffgram element, and the
                ' real column layout comes from the DataSet schema added below.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema part may occur any number of times, from zero up to Decimal.MaxValue.
                ' Lax processing validates it only when a matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element carries the table data and must appear at least once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can map the XML back to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOQuotationTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds schemas in the
                ' DataSet's target namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once so each candidate in the set can be
                        ' compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The stream is truncated for each candidate so bytes from an earlier,
                            ' longer schema do not remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first mismatch or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the streams matched on every byte. For
                                ' example, with two 500-byte schemas that first differ at byte
                                ' 120, Position stops at 120, not 500, so the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already present, so it is not added a
                                    ' second time and only the type is returned.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' These column references are set by InitClass when a new table is built and by
            ''' InitVars after deserialization. The properties below return them without any lookup.
            ''' </summary>
            Private columnqManagerCode As DataColumn
            
            Private columnManagerName As DataColumn
            
            Private columnICNoPassportNo As DataColumn
            
            Private columnCMSRLNo As DataColumn
            
            Private columnInternalExternal As DataColumn
            
            Private columnActive As DataColumn
            
            Private columnPath As DataColumn
            
            Private columnStartRow As DataColumn
            
            Private columnLastUploadDate As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnManagerType As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit put the column and constraint setup in InitClass inside a
                ' single initialization phase.
                MyBase.New
                Me.TableName = "aaDORDAVIOMngCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The other settings are copied only where they differ from the source's DataSet,
                ' so the rest are inherited from whichever DataSet the new table joins. The source
                ' table must belong to a DataSet, because table.DataSet is read without a null
                ' check.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, so only the
                ' field bindings from InitVars are needed, not InitClass.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As DataColumn
                Get
                    ' Nothing until InitClass or InitVars has run.
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerNameColumn() As DataColumn
                Get
                    Return Me.columnManagerName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ICNoPassportNoColumn() As DataColumn
                Get
                    Return Me.columnICNoPassportNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CMSRLNoColumn() As DataColumn
                Get
                    Return Me.columnCMSRLNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InternalExternalColumn() As DataColumn
                Get
                    Return Me.columnInternalExternal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PathColumn() As DataColumn
                Get
                    Return Me.columnPath
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartRowColumn() As DataColumn
                Get
                    Return Me.columnStartRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastUploadDateColumn() As DataColumn
                Get
                    Return Me.columnLastUploadDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerTypeColumn() As DataColumn
                Get
                    Return Me.columnManagerType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As in the quotation table, this count includes rows marked Deleted that have
                    ' not been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngCalsavoRow
                Get
                    ' Same as the other table: an index out of range throws, and the cast depends
                    ' on this table creating only aaDORDAVIOMngCalsavoRow rows.
                    Return CType(Me.Rows(index),aaDORDAVIOMngCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
