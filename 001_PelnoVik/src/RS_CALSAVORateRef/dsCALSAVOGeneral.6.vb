' Supplies the typed table classes for a DataSet: the end of one table's class and most of a
' second table holding trustee email records, keyed by qTrusteeCode. Rows come from NewRow, which
' the base table sends through NewRowFromBuilder, so every row in each table is its typed row
' class. Base row notifications are overridden so each one reaches ordinary DataTable listeners
' first and is then re-raised as a typed event. The second table builds its columns once in
' InitClass, and InitVars re-reads the column fields after deserialization or Clone.
' GetTypedTableSchema describes a table for XML serialization and adds the owning DataSet's schema
' to the caller's schema set when no matching copy is found there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
            
            ''' <summary>
            ''' Returns a detached row that belongs to this table but is not in Rows until it is
            ''' added. The cast works because the base NewRow builds rows through NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSendTrusteeRepCalsavoRow() As aaDORDAVIOSendTrusteeRepCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, including rows made while
            ''' loading data, so every row here is the typed class and the casts in the event
            ''' overrides succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New aaDORDAVIOSendTrusteeRepCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, so the row arrays the base allocates
            ''' use the same class that NewRowFromBuilder returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so plain RowChanged handlers run before the typed event.
            ''' The hidden backing field is tested so no event argument is built when no typed
            ''' handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanged(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed. An exception thrown by a typed handler passes
            ''' up to the code that made the change, so the change does not go through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanging(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so a handler that reads its
            ''' current column values gets an exception, as ADO.NET forbids that on deleted rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleted(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete is applied, so handlers can still read the row's current
            ''' values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleting(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending deletion is left behind for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table: a sequence of
            ''' XML Schema wildcard elements followed by a diffgram element, with two fixed
            ''' attributes that name the DataSet namespace and the table type. It also places the
            ''' DataSet's schema in xs unless a matching copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet is created only to read its Namespace and its serializable
                ' schema. Nothing is stored in it.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, so an inline schema may appear or be left out. Lax means they are
                ' validated only where a definition is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs keeps its default of one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the DataSet's namespace so that a reader can tie this table type back
                ' to its owning DataSet schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSendTrusteeRepCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a comparison
                ' needed. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is
                        ' rewritten into s2 after SetLength(0), so no bytes from an earlier
                        ' candidate remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte scan. For example, with 500 bytes
                            ' against 480 the scan never runs and the loop moves to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream at a time and stops at the first
                                ' unequal pair or when s1 runs out. With three bytes that differ
                                ' at the first byte, s1 stops at position 1 and the candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding dsSchema, so xs does not get a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every way out: the early
                        ' return, falling out of the loop, or an exception while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOTrusteeEmailCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOTrusteeEmailCalsavoRow)
            
            ''' <summary>
            ''' These cached column references are filled by InitClass in the public constructor and
            ''' by InitVars after deserialization or Clone. Until one of those runs they are
            ''' Nothing, and the column properties return Nothing.
            ''' </summary>
            Private columnqTrusteeCode As System.Data.DataColumn
            
            Private columnTrusteeName As System.Data.DataColumn
            
            Private columnTrusteeDesc As System.Data.DataColumn
            
            Private columnTrusteeEmail As System.Data.DataColumn
            
            Private columnRecipients As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass adds columns. BeginInit and EndInit put the
            ''' column and constraint setup inside one initialization block.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOTrusteeEmailCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the settings of an existing untyped table without its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' DataSet's, so equal values go on following the DataSet. The source table must belong
            ''' to a DataSet, because table.DataSet is dereferenced.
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
            ''' The base constructor restores columns from serialized data and InitClass does not
            ''' run. InitVars is therefore required, or every column field would stay Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives typed access to the key column object for building expressions or reading its
            ''' constraints. It does not return row values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrusteeCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrusteeName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrusteeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeEmailColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrusteeEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecipientsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRecipients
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
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count minus 1 throws from the Rows collection. The cast cannot
            ''' fail, because every row is built by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTrusteeEmailCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOTrusteeEmailCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised from the matching override, after the base DataTable
            ''' event for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanging As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanged As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleting As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleted As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaDORDAVIOTrusteeEmailCalsavoRow and be detached. Adding
            ''' a row that belongs to another table, or one with a duplicate or null qTrusteeCode,
            ''' throws and leaves the table unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The array order must match the order in which InitClass adds the columns. For
            ''' example, KeyInDate is the sixth value, so it lands in the sixth column, KeyInDate,
            ''' typed as Date. Any constraint breach throws at Rows.Add after ItemArray is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal qTrusteeCode As String, ByVal TrusteeName As String, ByVal TrusteeDesc As String, ByVal TrusteeEmail As String, ByVal Recipients As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                Dim row As aaDORDAVIOTrusteeEmailCalsavoRow = CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qTrusteeCode, TrusteeName, TrusteeDesc, TrusteeEmail, Recipients, KeyInDate, KeyInBy}
                row.ItemArray = columnValuesArray
                Me.Rows.Add(row)
                Return row
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key that the UniqueConstraint in InitClass sets on
            ''' qTrusteeCode, and returns Nothing when no row matches. Text matching follows the
            ''' table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrusteeCode(ByVal qTrusteeCode As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qTrusteeCode}),aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the data, and builds the new table through
            ''' CreateInstance. InitVars then points the clone's fields at its own columns instead
            ''' of leaving them Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As aaDORDAVIOTrusteeEmailCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOTrusteeEmailCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy produce this typed table instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New aaDORDAVIOTrusteeEmailCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A column missing under that exact name leaves its
            ''' field Nothing without raising an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnTrusteeName = MyBase.Columns("TrusteeName")
                Me.columnTrusteeDesc = MyBase.Columns("TrusteeDesc")
                Me.columnTrusteeEmail = MyBase.Columns("TrusteeEmail")
                Me.columnRecipients = MyBase.Columns("Recipients")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls sets the column order that ItemArray and the
            ''' values-based Add overload rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTrusteeCode = New System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnTrusteeName = New System.Data.DataColumn("TrusteeName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeName)
                Me.columnTrusteeDesc = New System.Data.DataColumn("TrusteeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeDesc)
                Me.columnTrusteeEmail = New System.Data.DataColumn("TrusteeEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeEmail)
                Me.columnRecipients = New System.Data.DataColumn("Recipients", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecipients)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this constraint the table's primary key, which
                ' FindByqTrusteeCode needs. Setting Unique afterwards reuses the constraint
                ' instead of adding a second one.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqTrusteeCode}, true))
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.Unique = true
                ' A string value longer than MaxLength is rejected when it is assigned. For
                ' example, a 16-character trustee code throws, while 15 characters are accepted.
                Me.columnqTrusteeCode.MaxLength = 15
                Me.columnTrusteeName.AllowDBNull = false
                Me.columnTrusteeName.MaxLength = 50
                Me.columnTrusteeDesc.AllowDBNull = false
                Me.columnTrusteeDesc.MaxLength = 1073741823
                Me.columnTrusteeEmail.AllowDBNull = false
                Me.columnTrusteeEmail.MaxLength = 2147483647
                Me.columnRecipients.AllowDBNull = false
                Me.columnRecipients.MaxLength = 2147483647
                ' Every column disallows null, so a row built with NewaaDORDAVIOTrusteeEmailCalsavoRow must
                ' have all seven values set before it can be added.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The new row starts detached and is not visible through Rows or FindByqTrusteeCode
            ''' until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOTrusteeEmailCalsavoRow() As aaDORDAVIOTrusteeEmailCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates, whether from NewRow, loading or Clone, passes through
            ''' here, which is what lets Item and the events cast without checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New aaDORDAVIOTrusteeEmailCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Keeps the base table's row arrays consistent with the class returned by
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Ordinary RowChanged handlers run first. The typed event follows only when at least
            ''' one typed handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOTrusteeEmailCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanged(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, so an exception from a typed handler here stops
            ''' the change from being applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOTrusteeEmailCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanging(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
