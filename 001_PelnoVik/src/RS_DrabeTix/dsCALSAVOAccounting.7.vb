' Defines two strongly typed DataTables nested in the dsCALSAVOAccounting DataSet, each holding
' short string account codes keyed by a three-character qAssetAccType value. Rows are made through
' NewRow, which calls NewRowFromBuilder so every row is a typed row, and the base change and
' delete notifications are re-raised as typed events. Each column is held in a field, and those
' fields must be re-bound by InitVars whenever the base class builds the columns itself, as after
' Clone or deserialization. GetTypedTableSchema supplies the XML schema type and registers the
' DataSet schema in the caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class fn_GetMstAccGLCodeDataTable
            Inherits TypedTableBase(Of fn_GetMstAccGLCodeRow)
            
            ''' <summary>
            ''' Raised by OnRowChanging before a change is committed, carrying the row already cast
            ''' to the typed row class along with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetMstAccGLCodeRowChanging As fn_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged after a row has been added, modified, committed or rolled
            ''' back.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetMstAccGLCodeRowChanged As fn_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row is still readable, before it moves to the
            ''' Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetMstAccGLCodeRowDeleting As fn_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row's state is Deleted, so reading its current
            ''' column values at that point throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetMstAccGLCodeRowDeleted As fn_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by Newfn_GetMstAccGLCodeRow; a row that belongs to another table,
            ''' or is already in this one, is rejected by the row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetMstAccGLCodeRow(ByVal row As fn_GetMstAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call, returning it so callers can keep the
            ''' reference; parameter order must stay in step with the column order set up by
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetMstAccGLCodeRow( _
                        ByVal qAssetAccType As String,  _
                        ByVal Acc_MstDrAmortAccre As String,  _
                        ByVal Acc_MstCrAmortAccre As String,  _
                        ByVal Acc_MstDrStockGain As String,  _
                        ByVal Acc_MstCrStockGain As String,  _
                        ByVal Acc_MstDrUnFXGain As String,  _
                        ByVal Acc_MstCrUnFXGain As String,  _
                        ByVal Acc_MstDrAccInt As String,  _
                        ByVal Acc_MstCrAccInt As String,  _
                        ByVal Acc_MstDrDiminution As String,  _
                        ByVal Acc_MstCrDiminution As String,  _
                        ByVal Acc_MstDrAccIntFx As String,  _
                        ByVal Acc_MstCrAccIntFx As String,  _
                        ByVal Acc_MstDrAmortAccreFX As String,  _
                        ByVal Acc_MstCrAmortAccreFX As String,  _
                        ByVal Acc_MstDrWTHTax As String,  _
                        ByVal Acc_MstCrWTHTax As String) As fn_GetMstAccGLCodeRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds.
                Dim rowfn_GetMstAccGLCodeRow As fn_GetMstAccGLCodeRow = CType(Me.NewRow,fn_GetMstAccGLCodeRow)
                ' The 17 values map by position onto the 17 columns, so qAssetAccType lands in
                ' column 0 and Acc_MstCrWTHTax in column 16; reordering columns without reordering
                ' this array would put codes in the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
                ' Setting ItemArray checks each value against its column, so a string longer than
                ' the column's MaxLength, such as four characters for qAssetAccType, throws here
                ' before the row is added.
                rowfn_GetMstAccGLCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowfn_GetMstAccGLCodeRow)
                Return rowfn_GetMstAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh table made by CreateInstance but
            ''' leaves that table's column fields pointing at nothing useful.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As fn_GetMstAccGLCodeDataTable = CType(MyBase.Clone,fn_GetMstAccGLCodeDataTable)
                ' Rebinds the clone's column fields to its own columns; without this the typed
                ' accessors on the clone would read the original table's column objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create this typed table rather than a plain DataTable when it
            ''' clones or copies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New fn_GetMstAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each existing column by name and stores it in its field, for tables whose
            ''' columns were built by the base class rather than by InitClass; a name that is not
            ''' present leaves the field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnAcc_MstDrAmortAccre = MyBase.Columns("Acc_MstDrAmortAccre")
                Me.columnAcc_MstCrAmortAccre = MyBase.Columns("Acc_MstCrAmortAccre")
                Me.columnAcc_MstDrStockGain = MyBase.Columns("Acc_MstDrStockGain")
                Me.columnAcc_MstCrStockGain = MyBase.Columns("Acc_MstCrStockGain")
                Me.columnAcc_MstDrUnFXGain = MyBase.Columns("Acc_MstDrUnFXGain")
                Me.columnAcc_MstCrUnFXGain = MyBase.Columns("Acc_MstCrUnFXGain")
                Me.columnAcc_MstDrAccInt = MyBase.Columns("Acc_MstDrAccInt")
                Me.columnAcc_MstCrAccInt = MyBase.Columns("Acc_MstCrAccInt")
                Me.columnAcc_MstDrDiminution = MyBase.Columns("Acc_MstDrDiminution")
                Me.columnAcc_MstCrDiminution = MyBase.Columns("Acc_MstCrDiminution")
                Me.columnAcc_MstDrAccIntFx = MyBase.Columns("Acc_MstDrAccIntFx")
                Me.columnAcc_MstCrAccIntFx = MyBase.Columns("Acc_MstCrAccIntFx")
                Me.columnAcc_MstDrAmortAccreFX = MyBase.Columns("Acc_MstDrAmortAccreFX")
                Me.columnAcc_MstCrAmortAccreFX = MyBase.Columns("Acc_MstCrAmortAccreFX")
                Me.columnAcc_MstDrWTHTax = MyBase.Columns("Acc_MstDrWTHTax")
                Me.columnAcc_MstCrWTHTax = MyBase.Columns("Acc_MstCrWTHTax")
            End Sub
            
            ''' <summary>
            ''' Creates the 17 string columns in a fixed order and sets their length limits; it is
            ''' run once from the parameterless constructor between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element, so a row serializes as child elements named
                ' after its columns.
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnAcc_MstDrAmortAccre = New DataColumn("Acc_MstDrAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccre)
                Me.columnAcc_MstCrAmortAccre = New DataColumn("Acc_MstCrAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccre)
                Me.columnAcc_MstDrStockGain = New DataColumn("Acc_MstDrStockGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrStockGain)
                Me.columnAcc_MstCrStockGain = New DataColumn("Acc_MstCrStockGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrStockGain)
                Me.columnAcc_MstDrUnFXGain = New DataColumn("Acc_MstDrUnFXGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrUnFXGain)
                Me.columnAcc_MstCrUnFXGain = New DataColumn("Acc_MstCrUnFXGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrUnFXGain)
                Me.columnAcc_MstDrAccInt = New DataColumn("Acc_MstDrAccInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAccInt)
                Me.columnAcc_MstCrAccInt = New DataColumn("Acc_MstCrAccInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAccInt)
                Me.columnAcc_MstDrDiminution = New DataColumn("Acc_MstDrDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrDiminution)
                Me.columnAcc_MstCrDiminution = New DataColumn("Acc_MstCrDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrDiminution)
                Me.columnAcc_MstDrAccIntFx = New DataColumn("Acc_MstDrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAccIntFx)
                Me.columnAcc_MstCrAccIntFx = New DataColumn("Acc_MstCrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAccIntFx)
                Me.columnAcc_MstDrAmortAccreFX = New DataColumn("Acc_MstDrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccreFX)
                Me.columnAcc_MstCrAmortAccreFX = New DataColumn("Acc_MstCrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccreFX)
                Me.columnAcc_MstDrWTHTax = New DataColumn("Acc_MstDrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrWTHTax)
                Me.columnAcc_MstCrWTHTax = New DataColumn("Acc_MstCrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrWTHTax)
                ' qAssetAccType takes at most 3 characters and every account code column at most
                ' 30; longer strings are rejected when assigned.
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnAcc_MstDrAmortAccre.MaxLength = 30
                Me.columnAcc_MstCrAmortAccre.MaxLength = 30
                Me.columnAcc_MstDrStockGain.MaxLength = 30
                Me.columnAcc_MstCrStockGain.MaxLength = 30
                Me.columnAcc_MstDrUnFXGain.MaxLength = 30
                Me.columnAcc_MstCrUnFXGain.MaxLength = 30
                Me.columnAcc_MstDrAccInt.MaxLength = 30
                Me.columnAcc_MstCrAccInt.MaxLength = 30
                Me.columnAcc_MstDrDiminution.MaxLength = 30
                Me.columnAcc_MstCrDiminution.MaxLength = 30
                Me.columnAcc_MstDrAccIntFx.MaxLength = 30
                Me.columnAcc_MstCrAccIntFx.MaxLength = 30
                Me.columnAcc_MstDrAmortAccreFX.MaxLength = 30
                Me.columnAcc_MstCrAmortAccreFX.MaxLength = 30
                Me.columnAcc_MstDrWTHTax.MaxLength = 30
                Me.columnAcc_MstCrWTHTax.MaxLength = 30
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with all columns DBNull; it is not in the table until
            ''' passed to Addfn_GetMstAccGLCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetMstAccGLCodeRow() As fn_GetMstAccGLCodeRow
                Return CType(Me.NewRow,fn_GetMstAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, and during loads and merges, so that every row this table
            ''' creates is a fn_GetMstAccGLCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New fn_GetMstAccGLCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class to expect, which it uses when building row
            ''' arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(fn_GetMstAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so ordinary RowChanged subscribers see the change before
            ''' the typed event fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when someone has subscribed, so no event argument
                ' object is built otherwise.
                If (Not (Me.fn_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetMstAccGLCodeRowChanged(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' An exception thrown by a RowChanging subscriber propagates out of the change and so
            ''' cancels it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetMstAccGLCodeRowChanging(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' e.Row is still the deleted row object, so the typed event can hand it out even
            ''' though its current values are no longer readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_GetMstAccGLCodeRowDeleted(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, the last point at which handlers can read the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetMstAccGLCodeRowDeleting(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it Deleted, so no
            ''' pending deletion remains for a later update to pick up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetMstAccGLCodeRow(ByVal row As fn_GetMstAccGLCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table, and makes sure the owning DataSet's
            ''' schema sits in the caller's schema set so the type can be resolved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is built only to read its namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' First wildcard admits any number of XML Schema elements, so an inline schema may
                ' come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard requires at least one diffgram element, the form in which the
                ' rows themselves are written.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to the DataSet's namespace so a reader can match
                ' the table to its DataSet.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Records the table class name so the reader knows which typed table to build.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetMstAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs below unless an equivalent one is already
                ' present for the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is the byte
                ' comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1 so each candidate schema can
                        ' be compared against it as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before writing each candidate so bytes from the previous
                            ' candidate do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes, as with a 512-byte s1 against a 640-byte s2.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops either at the end of s1 or
                                ' at the first position where the bytes read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has left s1 at its end the schema is treated as
                                ' already present, and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent; the DataSet
                ' schema is added so the returned type has its definitions available.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fn_GetSettAccGLCodeDataTable
            Inherits TypedTableBase(Of fn_GetSettAccGLCodeRow)
            
            ''' <summary>
            ''' Builds a standalone table named fn_GetSettAccGLCode with its columns created by
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_GetSettAccGLCode"
                ' BeginInit and EndInit bracket the column setup so the table treats it as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table; the table must belong to a
            ''' DataSet, because the DataSet's own settings are read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value, so values it inherited from the DataSet stay
                ' inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally since they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns and rows from the serialized
            ''' data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The restored columns exist but the column fields are still empty, so InitVars
                ' binds them by name.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives callers the column object itself, for use in expressions, sorting or index
            ''' lookups, rather than a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_SettBankGLColumn() As DataColumn
                Get
                    Return Me.columnAcc_SettBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_SettFXGainsGLColumn() As DataColumn
                Get
                    Return Me.columnAcc_SettFXGainsGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_SettGLColumn() As DataColumn
                Get
                    Return Me.columnAcc_SettGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_SettCostGLColumn() As DataColumn
                Get
                    Return Me.columnAcc_SettCostGL
                End Get
            End Property
            
            ''' <summary>
            ''' Row count of this table, hidden from designer property grids by the Browsable
            ''' attribute; it counts rows in the collection, including those marked Deleted but not
            ''' yet removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
