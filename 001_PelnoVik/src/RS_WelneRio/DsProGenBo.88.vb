' Defines two typed tables nested in the DsProGenBo dataset. The first has seven columns keyed on
' ValueDate, ExtFundCode and ExtStockCode. The second, LorvoVexNavTwrrHst, is a wide table of
' per-fund value-date columns. InitClass builds the first table's schema once, and InitVars
' re-binds its typed column fields to existing columns after a clone. Rows are created through
' NewRow, which goes to NewRowFromBuilder so every row is typed. Change notifications run through
' the base DataTable handlers before the typed events fire. GetTypedTableSchema describes the
' table for XML serialization and registers the dataset schema in the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting with the typed row while it is still in the table, after
            ''' the base class has done its own deleting step; the Deleted event below is its
            ''' counterpart from OnRowDeleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion is applied, so the row handed to handlers
            ''' is in the Deleted state and its current values can no longer be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller has already built, typically one from
            ''' NewBoAAAPHMTempTrnRow. Rows.Add applies the primary key and non-null rules, so a
            ''' duplicate ValueDate, ExtFundCode and ExtStockCode combination, or an empty required
            ''' column, raises an exception and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. Values are assigned by position through
            ''' ItemArray, so the argument order must match the column order created in InitClass:
            ''' ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV.
            ''' Reordering the columns there without changing this array would put values into the
            ''' wrong columns or fail type conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
                ' NewRow routes through NewRowFromBuilder below, so the object is always a
                ' BoAAAPHMTempTrnRow and the cast holds; the row stays detached until Rows.Add.
                Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
                rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
                ' Once the row is in the table, the unique key, non-null and MaxLength rules have
                ' all been applied; for example, a 16-character qFundCode exceeds its limit of 15
                ' and raises an exception instead of being stored.
                Me.Rows.Add(rowBoAAAPHMTempTrnRow)
                ' Returns the same instance that is now attached, so later edits through it go
                ' straight into the table and raise the change events.
                Return rowBoAAAPHMTempTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the three-column primary key declared in InitClass; Rows.Find
            ''' depends on that primary key existing. Returns Nothing when no row matches, so
            ''' callers must test the result. The string parts compare according to the table's
            ''' CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
                ' Key values go into the array in exactly the order ValueDate, ExtFundCode,
                ' ExtStockCode; swapping the two codes would search for a different key.
                Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure and obtains the new instance through
            ''' CreateInstance. InitVars then points the clone's typed column fields at the clone's
            ''' own DataColumn objects, so its accessors work on the clone and not on this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Factory the base DataTable uses when it needs a fresh table of the same type, as in
            ''' Clone. Returning the typed class keeps the copy typed, which is why the cast in
            ''' Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAPHMTempTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field by name to the column already present in Columns, without
            ''' creating anything. It is needed whenever the columns exist but the fields were not
            ''' set by InitClass, as after cloning. Each name must match InitClass exactly; a
            ''' mismatch leaves that field Nothing, and code using the field then fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch. Each column is created with its type and added in a
            ''' fixed order that the positional ItemArray in AddBoAAAPHMTempTrnRow relies on. The
            ''' key constraint and the per-column limits come after. Run it at most once per
            ''' instance, because adding a second column with the same name to Columns throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExtFundCode = New Global.System.Data.DataColumn("ExtFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New Global.System.Data.DataColumn("ExtStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExtUFV = New Global.System.Data.DataColumn("ExtUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                ' The final True makes this unique constraint the table's primary key, which the
                ' Find method needs. Uniqueness covers the three values together: rows with the
                ' same ValueDate and ExtFundCode "F1" but stock codes "S1" and "S2" can coexist,
                ' while a second row with "S1" raises a ConstraintException when it is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
                ' Every column is made non-nullable. ExtFundCode, ExtStockCode and qStockCode
                ' accept up to 50 characters, qFundCode up to 15 and qCPCode up to 20; longer
                ' strings are refused rather than truncated.
                Me.columnValueDate.AllowDBNull = false
                Me.columnExtFundCode.AllowDBNull = false
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.AllowDBNull = false
                Me.columnExtStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' ExtUFV has no length limit but must hold a value; passing Nothing from VB to the
                ' Decimal parameter of the add overload yields zero, not a null.
                Me.columnExtUFV.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row carrying this table's schema. It joins the table only
            ''' through AddBoAAAPHMTempTrnRow(row), and any required column still unset at that
            ''' point breaks the non-null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
                Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
            End Function
            
            ''' <summary>
            ''' Hook used by NewRow and by row-loading code so that every row is created as the
            ''' typed class; changing the returned type would break the typed casts throughout this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAPHMTempTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, for example when it allocates
            ''' arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAPHMTempTrnRow)
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable raise its untyped RowChanged first. The typed event is
            ''' raised afterwards, only when a handler is attached, and carries the same row cast to
            ''' the typed class plus the action, such as Add or Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Testing the backing delegate first avoids creating an event-args object when
                ' nobody is listening.
                If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, run before a change is committed; an exception thrown by a handler
            ''' propagates out of the add or edit that triggered it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a deletion; the base handler goes first so untyped listeners see the
            ''' event before typed ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a deletion with the same base-first order; the row still holds its
            ''' values here, unlike in the Deleted handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no deleted
            ''' row is left behind for a later update to send to a database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies this table's XML schema type: a sequence allowing any XML Schema elements
            ''' followed by one required diffgram element, plus fixed attributes naming the dataset
            ''' namespace and the table class. It also makes sure the schema set xs holds the
            ''' dataset's schema, adding it unless an equal one is found under the same target
            ''' namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: zero or more elements from the XML Schema namespace, so an
                ' inline schema may be present or absent. Lax processing validates them only where
                ' a declaration is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace is required
                ' (MinOccurs 1, MaxOccurs left at its default of 1).
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed-value attributes record which dataset namespace and which table class the
                ' XML belongs to; the tableTypeName value must stay in step with the class name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison only happens when xs already has schemas for this target
                ' namespace; otherwise control goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate schema in the
                        ' set is then written into s2 and the two are compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate; without
                            ' it, bytes left over from a longer earlier schema would distort the
                            ' length check and the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap precondition; a candidate of a different
                            ' length is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together. The loop stops at the
                                ' first unequal pair or when s1 is used up, and reaching the end
                                ' of s1 is taken as a match, so the type is returned without
                                ' adding dsSchema again.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schemas exist for the namespace or no candidate compared equal;
                ' the dataset schema is then added to the caller's set before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' These fields hold the table's DataColumn objects. Each Column property below returns
            ''' its field unchanged, so a property yields Nothing until its field has been set.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnLastValueDate As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnAccMV As Global.System.Data.DataColumn
            
            Private columnCapital As Global.System.Data.DataColumn
            
            Private columnIncomeWDL As Global.System.Data.DataColumn
            
            Private columnLVNAV As Global.System.Data.DataColumn
            
            Private columnLVCapital As Global.System.Data.DataColumn
            
            Private columnTWRR As Global.System.Data.DataColumn
            
            Private columnNetTWRR As Global.System.Data.DataColumn
            
            Private columnTWRRPrice As Global.System.Data.DataColumn
            
            Private columnExpenses As Global.System.Data.DataColumn
            
            Private columnImpExp As Global.System.Data.DataColumn
            
            Private columnEAV As Global.System.Data.DataColumn
            
            Private columnEVG As Global.System.Data.DataColumn
            
            Private columnEAVLst As Global.System.Data.DataColumn
            
            Private columnEAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnBAV As Global.System.Data.DataColumn
            
            Private columnBVG As Global.System.Data.DataColumn
            
            Private columnBAVLst As Global.System.Data.DataColumn
            
            Private columnBAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnCAV As Global.System.Data.DataColumn
            
            Private columnCVG As Global.System.Data.DataColumn
            
            Private columnCAVLst As Global.System.Data.DataColumn
            
            Private columnCAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnDAV As Global.System.Data.DataColumn
            
            Private columnDVG As Global.System.Data.DataColumn
            
            Private columnDAVLst As Global.System.Data.DataColumn
            
            Private columnDAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnNetTWRRPrice As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named LorvoVexNavTwrrHst and builds its columns between
            ''' BeginInit and EndInit, so initialization completes only after everything InitClass
            ''' sets up is in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is assigned before InitClass runs; it is the name the dataset and its
                ' XML use for this table.
                Me.TableName = "LorvoVexNavTwrrHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table so this typed table can take its
            ''' place; columns and rows are not copied here. The source table must belong to a
            ''' DataSet, because each comparison reads table.DataSet and would throw
            ''' NullReferenceException otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' dataset's values. In the common case they stay unset and keep following the
                ' dataset; setting them unconditionally would fix them even if the dataset's
                ' settings changed later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two culture objects that print
                ' the same name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: after the base class restores the table from the
            ''' serialized data, InitVars runs so the column fields are set before any Column
            ''' property is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties expose the DataColumn objects for expressions, sorting,
            ''' binding or column-based lookups; each one returns its field without any check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' ValueDateColumn and LastValueDateColumn below are separate columns, so filters or
            ''' sorts on one do not involve the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncomeWDLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIncomeWDL
                End Get
            End Property
            
            ''' <summary>
            ''' The LV-prefixed columns stand alongside NAV and Capital as their own columns;
            ''' reading one never touches the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVNAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLVNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLVCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTWRR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetTWRR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ImpExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnImpExp
                End Get
            End Property
            
            ''' <summary>
            ''' The E, B, C and D groups below share one four-part naming pattern (AV, VG, AVLst,
            ''' AVTWRRPrice), with one property per column in each group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAVTWRRPrice
                End Get
            End Property
            
            ''' <summary>
            ''' NetTWRRPriceColumn is separate from TWRRPriceColumn and from the per-group TWRRPrice
            ''' columns, and each returns only its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetTWRRPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Last of the column accessors; like the others it is read-only, so the column object
            ''' can be adjusted (for example its caption) but cannot be replaced through this
            ''' property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
