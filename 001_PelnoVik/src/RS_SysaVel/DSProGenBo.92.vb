' Typed ADO.NET table classes nested in the DsProGenBo DataSet, each binding a named table to a
' row type. FENNODEX_AIMS_TSCFDataTable builds its six columns in InitClass and keeps a reference
' to each in a private field. InitVars re-finds those fields by column name after cloning or
' deserialization, because then the columns come from elsewhere rather than from InitClass. Row
' notifications from the DataTable base are passed on as typed events, but only when someone has
' subscribed. Each GetTypedTableSchema describes its table for XML serialization and adds the
' DataSet's schema to the caller's schema set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FENNODEX_AIMS_NAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_NAVRow)
        
        ''' <summary>
        ''' Builds a complex type from two wildcard elements in sequence: any number of XML Schema
        ''' elements, then one diffgram element. It adds fixed attributes that tie the type to the
        ''' DataSet's namespace and to this table's type name. The DataSet's own schema is added to
        ''' xs only if the byte comparison below finds no match among the schemas already registered
        ''' for that target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty DsProGenBo is made only to read its Namespace and its serializable
            ' schema; no rows are involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the XmlSchemaAny way of saying the element count has no upper
            ' limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram element
            ' is expected after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means readers must see exactly the DataSet's namespace in this
            ' attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FENNODEX_AIMS_NAVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check runs only when xs already has schemas for the same target
            ' namespace; otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so no bytes are left over from the
                        ' previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first lets candidates of a different size be skipped
                        ' without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has no body; its condition reads one byte from each stream
                            ' and moves both forward. It stops at the end of s1 or after the first
                            ' pair of bytes that differ. For example, with 3-byte streams that
                            ' differ at the first byte, s1.Position stops at 1, not 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 having been read to its end counts as a match.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so the set is left unchanged when a
                                ' matching schema is already present.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit: the early Return, a
                    ' normal end of the loop, or an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace, or when no candidate passed the
            ' comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FENNODEX_AIMS_TSCFDataTable
        Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_TSCFRow)
        
        ''' <summary>
        ''' Column fields like this one are set by InitClass when the table is built and reset by
        ''' InitVars after Clone or deserialization. The typed accessors below read these fields.
        ''' </summary>
        Private columnFieldID As Global.System.Data.DataColumn
        
        Private columnSecurityIdType As Global.System.Data.DataColumn
        
        Private columnSecurityID As Global.System.Data.DataColumn
        
        Private columnAccountName As Global.System.Data.DataColumn
        
        Private columnNumericValue As Global.System.Data.DataColumn
        
        Private columnCharValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass, so column setup is treated as one initialization
        ''' step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FENNODEX_AIMS_TSCF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns. table must belong
        ''' to a DataSet, because table.DataSet is read without a Nothing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values; otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' points the cached fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FieldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityIdTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityIdType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumericValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CharValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, including rows whose state is Deleted that are still in the
                ' collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_TSCFRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates every row. An index out of
                ' range fails inside Rows.
                Return CType(Me.Rows(index),FENNODEX_AIMS_TSCFRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the OnRow overrides below, each after the
        ''' matching base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowChanging As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowChanged As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowDeleting As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowDeleted As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position into ItemArray, so their order must match the column
        ''' order in InitClass. A value that cannot be converted to its column's type, or a string
        ''' longer than that column's MaxLength, makes the assignment fail before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFENNODEX_AIMS_TSCFRow(ByVal FieldID As String, ByVal SecurityIdType As String, ByVal SecurityID As String, ByVal AccountName As String, ByVal NumericValue As Decimal, ByVal CharValue As Decimal) As FENNODEX_AIMS_TSCFRow
            Dim rowFENNODEX_AIMS_TSCFRow As FENNODEX_AIMS_TSCFRow = CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
            Dim columnValuesArray() As Object = New Object() {FieldID, SecurityIdType, SecurityID, AccountName, NumericValue, CharValue}
            rowFENNODEX_AIMS_TSCFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFENNODEX_AIMS_TSCFRow)
            Return rowFENNODEX_AIMS_TSCFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone makes its copy through CreateInstance, so the cast to this type
            ' holds.
            Dim cln As FENNODEX_AIMS_TSCFDataTable = CType(MyBase.Clone,FENNODEX_AIMS_TSCFDataTable)
            ' InitVars points the clone's fields at the clone's own columns; without it they would
            ' keep no link to those columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base operations that need a new empty table get this typed table, with its columns
            ' from InitClass.
            Return New FENNODEX_AIMS_TSCFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name. A name that is not in the collection leaves its field as
            ' Nothing.
            Me.columnFieldID = MyBase.Columns("FieldID")
            Me.columnSecurityIdType = MyBase.Columns("SecurityIdType")
            Me.columnSecurityID = MyBase.Columns("SecurityID")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnNumericValue = MyBase.Columns("NumericValue")
            Me.columnCharValue = MyBase.Columns("CharValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the ItemArray order used by
            ' AddFENNODEX_AIMS_TSCFRow.
            Me.columnFieldID = New Global.System.Data.DataColumn("FieldID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldID)
            Me.columnSecurityIdType = New Global.System.Data.DataColumn("SecurityIdType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdType)
            Me.columnSecurityID = New Global.System.Data.DataColumn("SecurityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityID)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnNumericValue = New Global.System.Data.DataColumn("NumericValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericValue)
            Me.columnCharValue = New Global.System.Data.DataColumn("CharValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharValue)
            ' ReadOnly stops later edits to these four columns. MaxLength limits string length;
            ' for example, a six-character FieldID breaks the limit of 5 and is rejected.
            Me.columnFieldID.ReadOnly = true
            Me.columnFieldID.MaxLength = 5
            Me.columnSecurityIdType.ReadOnly = true
            Me.columnSecurityIdType.MaxLength = 3
            Me.columnSecurityID.MaxLength = 50
            Me.columnAccountName.MaxLength = 15
            Me.columnNumericValue.ReadOnly = true
            Me.columnCharValue.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFENNODEX_AIMS_TSCFRow() As FENNODEX_AIMS_TSCFRow
            ' The returned row is detached. It belongs to the table only after it is passed to
            ' AddFENNODEX_AIMS_TSCFRow.
            Return CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow creates rows through this builder, which is why the casts to
            ' FENNODEX_AIMS_TSCFRow elsewhere succeed.
            Return New FENNODEX_AIMS_TSCFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table uses.
            Return GetType(FENNODEX_AIMS_TSCFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base processing runs first. The typed event follows only when a handler is attached,
            ' so no event-args object is made when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowChangedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowChanged(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowChangingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowChanging(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowDeletedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowDeleted(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowDeletingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowDeleting(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
            ' Rows.Remove takes the row out of the collection at once instead of only marking it
            ' Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Uses the same schema logic as the FENNODEX_AIMS_NAVDataTable version; only the fixed
        ''' tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed type name is the only thing that tells this table's schema type apart
            ' from the other tables' types.
            attribute2.FixedValue = "FENNODEX_AIMS_TSCFDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                ' The Try covers both Write calls, so the streams are closed even if writing a
                ' schema throws.
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same empty-body loop as before: it reads and compares one byte pair
                            ' at a time and stops at the first difference or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the DataSet schema when no matching schema was found, so later lookups in xs
            ' can resolve this type's namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
        
        ''' <summary>
        ''' Sets the table name, then builds the columns in InitClass between BeginInit and EndInit,
        ''' in the same way as the FENNODEX_AIMS_TSCFDataTable constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GetCNDNJournalEntries"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
