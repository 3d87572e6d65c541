' Defines two strongly typed tables nested in the dsCALSAVOAccounting DataSet.
' aaDORDAVIOFinGrouping3CalsavoDataTable holds rows keyed by qRptGrp3ID, each with a description,
' a key-in date and a key-in user. BoAAAGLAssetFinGrpCalsavoDataTable exposes GL code, asset
' account type, qRptGrp3ID, KeyInDate and KeyInBy columns. InitClass builds columns and
' constraints, while InitVars rebinds the column fields by name, and both Clone and
' deserialization call InitVars before the fields are used. Row add, find and remove go straight
' to the base Rows collection, and the overridden change hooks rewrap the base
' DataRowChangeEventArgs as typed events; GetTypedTableSchema describes a table for XML
' serialization through the owning DataSet's schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before the proposed change is applied; an exception thrown
            ''' by a handler propagates out of the change that triggered it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping3CalsavoRowChanging As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping3CalsavoRowChanged As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised while the row is still readable; by the time the Deleted event fires, reading
            ''' current values of the row throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping3CalsavoRowDeleting As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping3CalsavoRowDeleted As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFinGrouping3CalsavoRow(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFinGrouping3CalsavoRow(ByVal qRptGrp3ID As String, ByVal RptGrp3Desc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping3CalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowaaDORDAVIOFinGrouping3CalsavoRow As aaDORDAVIOFinGrouping3CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping3CalsavoRow)
                ' Values are assigned by position, so their order must match the column order
                ' built in InitClass: ID, description, date, user; for example ("G1", "Cash",
                ' today, "ops") puts "G1" in qRptGrp3ID.
                Dim columnValuesArray() As Object = New Object() {qRptGrp3ID, RptGrp3Desc, KeyInDate, KeyInBy}
                rowaaDORDAVIOFinGrouping3CalsavoRow.ItemArray = columnValuesArray
                ' A duplicate qRptGrp3ID raises a ConstraintException here, and the row is not
                ' added.
                Me.Rows.Add(rowaaDORDAVIOFinGrouping3CalsavoRow)
                Return rowaaDORDAVIOFinGrouping3CalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptGrp3ID(ByVal qRptGrp3ID As String) As aaDORDAVIOFinGrouping3CalsavoRow
                ' Rows.Find needs a primary key, which the unique constraint created with
                ' isPrimaryKey = true in InitClass supplies; returns Nothing when no row has that
                ' ID.
                Return CType(Me.Rows.Find(New Object() {qRptGrp3ID}),aaDORDAVIOFinGrouping3CalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance
                ' but no rows.
                Dim cln As aaDORDAVIOFinGrouping3CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping3CalsavoDataTable)
                ' Points the typed column fields at the columns the clone actually holds, so its
                ' accessors do not refer to another table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base-class operations such as Clone produce this typed class rather than a
                ' plain DataTable.
                Return New aaDORDAVIOFinGrouping3CalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name; a name not present in Columns leaves the matching
                ' field Nothing.
                Me.columnqRptGrp3ID = Me.Columns("qRptGrp3ID")
                Me.columnRptGrp3Desc = Me.Columns("RptGrp3Desc")
                Me.columnKeyInDate = Me.Columns("KeyInDate")
                Me.columnKeyInBy = Me.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the ItemArray positions used by the
                ' value-based Add overload.
                Me.columnqRptGrp3ID = New DataColumn("qRptGrp3ID", GetType(String), Nothing, MappingType.Element)
                Me.Columns.Add(Me.columnqRptGrp3ID)
                Me.columnRptGrp3Desc = New DataColumn("RptGrp3Desc", GetType(String), Nothing, MappingType.Element)
                Me.Columns.Add(Me.columnRptGrp3Desc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                Me.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                Me.Columns.Add(Me.columnKeyInBy)
                ' Marking the constraint as primary key makes qRptGrp3ID the table's PrimaryKey,
                ' which FindByqRptGrp3ID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrp3ID}, true))
                Me.columnqRptGrp3ID.AllowDBNull = false
                Me.columnqRptGrp3ID.Unique = true
                ' Length limits are 15 characters for the ID, 150 for the description and 50 for
                ' the key-in user; KeyInDate is required but has no length.
                Me.columnqRptGrp3ID.MaxLength = 15
                Me.columnRptGrp3Desc.AllowDBNull = false
                Me.columnRptGrp3Desc.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFinGrouping3CalsavoRow() As aaDORDAVIOFinGrouping3CalsavoRow
                ' The new row is detached and has no values yet; it enters the table only after
                ' AddaaDORDAVIOFinGrouping3CalsavoRow(row) is called.
                Return CType(Me.NewRow,aaDORDAVIOFinGrouping3CalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the base NewRow creates passes through here, which is why casts of
                ' rows in this table to the typed row hold.
                Return New aaDORDAVIOFinGrouping3CalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOFinGrouping3CalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call fires the untyped RowChanged event first; the handler-field check
                ' skips building typed event args when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so handlers see Add, Change, Commit
                    ' and similar actions exactly as the base table reported them.
                    RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: untyped listeners run first, then the typed event
                ' if it has subscribers.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the row is marked Deleted, so typed handlers can only read its
                ' original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete takes effect, while current values are still accessible.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFinGrouping3CalsavoRow(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow)
                ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no
                ' pending delete remains for a later save; use the row's Delete method when the
                ' removal must be recorded.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that serialization uses for this table: a sequence of
                ' wildcard elements plus two fixed attributes.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and full
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard accepts zero or more lax-validated elements from the XML
                ' Schema namespace, which covers an inline schema.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can tell which typed table the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinGrouping3CalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when the set already holds schemas for the same target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and compared against each
                        ' candidate serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter; schemas of different sizes
                            ' cannot match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, and the loop stops at
                                ' the first differing byte; with two 500-byte streams differing at
                                ' byte 120, it stops at position 121, which is short of 500, so
                                ' the next schema is checked.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early return, so both memory
                        ' streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, so the DataSet schema is added to
                ' the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGLAssetFinGrpCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLAssetFinGrpCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty table named BoAAAGLAssetFinGrpCalsavo; BeginInit and EndInit bracket
            ''' InitClass so columns and constraints are set up as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGLAssetFinGrpCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so otherwise this table keeps inheriting them from its
                ' own DataSet.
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
                ' Only settings are copied here; columns and rows of the source table are not
                ' taken over.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns from the serialized stream, and InitVars
                ' then binds the typed column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the fields bound by InitClass or InitVars, for use in
            ''' expressions, sorting or binding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As DataColumn
                Get
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp3IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp3ID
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
                    ' Counts every row in the collection, including rows marked Deleted that stay
                    ' there until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLAssetFinGrpCalsavoRow
                Get
                    ' The index must lie between 0 and Count - 1; an index outside that range
                    ' throws.
                    Return CType(Me.Rows(index),BoAAAGLAssetFinGrpCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the table's row-change hooks in the same way as the first table's typed
            ''' events, wrapping the affected row and its action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLAssetFinGrpCalsavoRowChanging As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLAssetFinGrpCalsavoRowChanged As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
