' Describes two typed tables of the dsCALSAVOCompliance DataSet as XML schema types, and defines
' one of them in full as a table of stock limit attributes.
' _Limit_StockAttribute_StockNameDataTable builds its six columns and primary key in InitClass and
' exposes them through column properties. It adds, finds and removes rows and raises typed row
' events. Both GetTypedTableSchema functions describe a table to XML serialization. Each adds the
' DataSet schema to the given schema set, but only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_StockAttributeDataTable
            Inherits TypedTableBase(Of _Limit_StockAttributeRow)
            
            ''' <summary>
            ''' Gives XML serialization a complex type for this table: any number of XML Schema
            ''' elements followed by one required diffgram element. The type carries fixed
            ''' "namespace" and "tableTypeName" attributes. As a side effect it registers the whole
            ''' DataSet schema in xs, so the table type can be resolved against it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                ' A throwaway DataSet instance is created only to read its Namespace and
                ' serializable schema; no rows are ever put in it.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema section optional
                ' and unbounded, while any2 below, with MinOccurs 1, requires exactly one diffgram
                ' block.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only where a matching schema is
                ' known and otherwise accepts it unchecked.
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet's namespace ties the table type to its
                ' owning DataSet's schema, so a reader can locate the right schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_StockAttributeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace does a
                ' duplicate check run; otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' serialized into the reused s2, so equality is judged on the written
                        ' bytes rather than on object identity.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 to zero clears the previous candidate's bytes, so a
                            ' shorter schema never leaves stale tail bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot match, so the byte scan runs only for
                            ' same-length candidates.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams in step, so the loop stops just
                                ' past the first differing byte. For example, with two 100-byte
                                ' streams that first differ at byte index 36, it stops at Position
                                ' 37, which is not 100, and the candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte compared equal. The
                                ' schema is already present, so the type is returned without
                                ' adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the scan returns
                        ' early, finishes, or throws while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace existed or no byte-identical
                ' copy was found, so the DataSet schema is added to the caller's set before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _Limit_StockAttribute_StockNameDataTable
            Inherits TypedTableBase(Of _Limit_StockAttribute_StockNameRow)
            
            ''' <summary>
            ''' The six column fields are set in InitClass when a table is built, and are re-pointed
            ''' by name in InitVars after deserialization or cloning.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnLimitType As DataColumn
            
            Private columnAttribute As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnStockName As DataColumn
            
            ''' <summary>
            ''' The default constructor names the table and builds its columns and primary key
            ''' inside BeginInit/EndInit, so constraint setup finishes as a batch before the table
            ''' is used.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_StockAttribute_StockName"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table but creates no columns itself; the caller
            ''' must supply the columns and then call InitVars so the column fields are not left as
            ''' Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' overrides its DataSet's values, so inherited settings stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names instead of object references, so two
                ' equivalent culture objects count as the same.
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
            ''' On deserialization the base restores the columns from the stream, and InitVars then
            ''' binds the typed column fields to those restored columns by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the DataColumn bound by InitClass or InitVars, for use
            ''' in indexers, filters and constraint setup.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Count mirrors Rows.Count, so it includes rows that are marked deleted but not yet
            ''' accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
            ''' _Limit_StockAttribute_StockNameRow. An index outside 0 to Count - 1 throws from the
            ''' Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_StockAttribute_StockNameRow
                Get
                    Return CType(Me.Rows(index),_Limit_StockAttribute_StockNameRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised from the matching On… override below, after the base
            ''' DataTable event, and only if something is subscribed.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowChanging As _Limit_StockAttribute_StockNameRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowChanged As _Limit_StockAttribute_StockNameRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowDeleting As _Limit_StockAttribute_StockNameRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowDeleted As _Limit_StockAttribute_StockNameRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by New_Limit_StockAttribute_StockNameRow. A row that repeats an
            ''' existing stock code, limit type and attribute, or leaves a required column null, is
            ''' rejected by the constraints set in InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_StockAttribute_StockNameRow(ByVal row As _Limit_StockAttribute_StockNameRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_StockAttribute_StockNameRow(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal StockName As String) As _Limit_StockAttribute_StockNameRow
                Dim row_Limit_StockAttribute_StockNameRow As _Limit_StockAttribute_StockNameRow = CType(Me.NewRow,_Limit_StockAttribute_StockNameRow)
                ' Values fill the columns by position, so this array must keep the column order of
                ' InitClass: qStockCode, LimitType, Attribute, KeyInDate, KeyInBy, StockName.
                Dim columnValuesArray() As Object = New Object() {qStockCode, LimitType, Attribute, KeyInDate, KeyInBy, StockName}
                ' Setting ItemArray checks column types and MaxLength as it assigns, so a
                ' 51-character LimitType fails here, before the row is added.
                row_Limit_StockAttribute_StockNameRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_StockAttribute_StockNameRow)
                Return row_Limit_StockAttribute_StockNameRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the three-part primary key from InitClass, with the values in key
            ''' column order. For example ("A1", "MAX", "COLOR") returns that row, or Nothing when
            ''' no row has that exact triple.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeLimitTypeAttribute(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String) As _Limit_StockAttribute_StockNameRow
                Return CType(Me.Rows.Find(New Object() {qStockCode, LimitType, Attribute}),_Limit_StockAttribute_StockNameRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a new instance from CreateInstance. InitVars
            ''' then points the clone's column fields at the clone's own columns, not at this
            ''' table's columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_StockAttribute_StockNameDataTable = CType(MyBase.Clone,_Limit_StockAttribute_StockNameDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a new empty table of the same type,
            ''' for example during Clone, so copies stay typed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_StockAttribute_StockNameDataTable
            End Function
            
            ''' <summary>
            ''' Looks up columns by name, so renaming a column in InitClass without changing it here
            ''' leaves the matching field as Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            ''' <summary>
            ''' Builds the schema once per new table: six columns, then the primary key, then the
            ''' per-column limits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnLimitType = New DataColumn("LimitType", GetType(String), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnAttribute = New DataColumn("Attribute", GetType(String), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Passing True makes this unique constraint the primary key over qStockCode,
                ' LimitType and Attribute. Two rows may share a stock code but not all three
                ' values, and Find depends on this key.
                Dim pk_Limit_StockAttribute_StockNameRow As UniqueConstraint = New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnLimitType, Me.columnAttribute}, true)
                Me.Constraints.Add(pk_Limit_StockAttribute_StockNameRow)
                ' Every column except StockName is required, so a row with a null key, entry date
                ' or entry user cannot be added. StockName may be null and holds up to 200
                ' characters.
                Me.columnqStockCode.AllowDBNull = false
                ' The string columns other than StockName accept at most 50 characters; longer
                ' values are rejected when assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnLimitType.AllowDBNull = false
                Me.columnLimitType.MaxLength = 50
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It joins the table only when passed
            ''' to Add_Limit_StockAttribute_StockNameRow, and constraints are checked then.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_StockAttribute_StockNameRow() As _Limit_StockAttribute_StockNameRow
                Return CType(Me.NewRow,_Limit_StockAttribute_StockNameRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, which makes every row typed and lets the CType casts in Item and
            ''' the event overrides succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _Limit_StockAttribute_StockNameRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type its rows use; it must stay in step with
            ''' NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_StockAttribute_StockNameRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so ordinary RowChanged subscribers are notified before
            ''' the typed event. The row and action from the base event are passed on unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowChanged(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The Changing event fires before the change is committed, so an exception thrown by a
            ''' handler can stop the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowChanging(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a delete, handlers get the row in its deleted state, so reading its current
            ''' values there throws; original versions can still be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowDeleted(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires while the row's values are still readable, so this is the place to
            ''' inspect a row before it goes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowDeleting(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so no pending deletion
            ''' is left in the table's change tracking. Use the row's Delete method when the removal
            ''' must be kept as a change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_StockAttribute_StockNameRow(ByVal row As _Limit_StockAttribute_StockNameRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Does the same job as the schema function of _Limit_StockAttributeDataTable, but
            ''' fixes tableTypeName to this table's class name. Serializers find it by the name
            ''' given in the class's XmlSchemaProviderAttribute.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_StockAttribute_StockNameDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Existing schemas for the DataSet namespace are written out and compared byte by
                ' byte with the DataSet schema, so repeated calls against one set register the
                ' schema only once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The scan stops at the first byte that differs; reaching s1's end
                                ' means every byte compared equal, so the existing schema is
                                ' reused.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in every exit path, including the early return
                        ' of type.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the DataSet schema is added; xs may then hold
                ' several schemas for the same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
