' Defines typed DataTable classes nested inside a DataSet. The first table holds seventeen string
' columns that a single add call fills in order, and it re-raises the base row events as typed
' events. The second table keeps ten column references and exposes some of them through read-only
' properties. InitClass builds the first table's columns in a fixed order, and InitVars finds them
' again by name after Clone or deserialization, so the column fields always point at that
' instance's own columns. NewRow goes through NewRowFromBuilder, which makes every row a typed
' row; the casts in the add and event code depend on this.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetMstAccGLCodeDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetMstAccGLCodeRow)
            
            ''' <summary>
            ''' The four typed events below are raised only from the OnRow overrides, after the base
            ''' handlers have run. Handlers get the row already cast to sp_GetMstAccGLCodeRow,
            ''' together with the original DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowChanging As sp_GetMstAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowChanged As sp_GetMstAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowDeleting As sp_GetMstAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowDeleted As sp_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller has already filled. The row should come from this table's
            ''' Newsp_GetMstAccGLCodeRow; a row that already belongs to another table makes Rows.Add
            ''' throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it. The argument order must
            ''' match the column order that InitClass creates, because the values are assigned
            ''' positionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetMstAccGLCodeRow( _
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
                        ByVal Acc_MstCrWTHTax As String) As sp_GetMstAccGLCodeRow
                ' NewRow works through NewRowFromBuilder, so this cast always holds. The row stays
                ' detached until Rows.Add below.
                Dim rowsp_GetMstAccGLCodeRow As sp_GetMstAccGLCodeRow = CType(Me.NewRow,sp_GetMstAccGLCodeRow)
                ' Each position maps to one column ordinal. For example, the fourth element
                ' (Acc_MstDrStockGain) lands in the fourth column added by InitClass. Reordering
                ' either list silently swaps values between columns.
                Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
                ' MaxLength is checked when the values are assigned. A four-character
                ' qAssetAccType such as "ABCD", or a 31-character value in any Acc_ column, raises
                ' an exception here, and nothing is added to the table.
                rowsp_GetMstAccGLCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetMstAccGLCodeRow)
                Return rowsp_GetMstAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' Returns a typed copy of the schema without rows. Without the InitVars call, the
            ''' clone's column fields would not refer to the clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone gets its new instance from CreateInstance, which is why casting
                ' back to the typed table is safe.
                Dim cln As sp_GetMstAccGLCodeDataTable = CType(MyBase.Clone,sp_GetMstAccGLCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create a new table of this derived type instead
            ''' of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_GetMstAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the current Columns collection and stores it in its
            ''' field. If a name is missing, the indexer returns Nothing and that field becomes
            ''' Nothing, so the names here must match the names InitClass uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the seventeen string columns. The order of the Columns.Add calls fixes the
            ''' ordinals that the positional ItemArray in Addsp_GetMstAccGLCodeRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression makes these plain stored columns.
                ' MappingType.Element writes each value as a child element when the table is
                ' serialized to XML.
                Me.columnqAssetAccType = New System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnAcc_MstDrAmortAccre = New System.Data.DataColumn("Acc_MstDrAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccre)
                Me.columnAcc_MstCrAmortAccre = New System.Data.DataColumn("Acc_MstCrAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccre)
                Me.columnAcc_MstDrStockGain = New System.Data.DataColumn("Acc_MstDrStockGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrStockGain)
                Me.columnAcc_MstCrStockGain = New System.Data.DataColumn("Acc_MstCrStockGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrStockGain)
                Me.columnAcc_MstDrUnFXGain = New System.Data.DataColumn("Acc_MstDrUnFXGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrUnFXGain)
                Me.columnAcc_MstCrUnFXGain = New System.Data.DataColumn("Acc_MstCrUnFXGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrUnFXGain)
                Me.columnAcc_MstDrAccInt = New System.Data.DataColumn("Acc_MstDrAccInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAccInt)
                Me.columnAcc_MstCrAccInt = New System.Data.DataColumn("Acc_MstCrAccInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAccInt)
                Me.columnAcc_MstDrDiminution = New System.Data.DataColumn("Acc_MstDrDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrDiminution)
                Me.columnAcc_MstCrDiminution = New System.Data.DataColumn("Acc_MstCrDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrDiminution)
                Me.columnAcc_MstDrAccIntFx = New System.Data.DataColumn("Acc_MstDrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAccIntFx)
                Me.columnAcc_MstCrAccIntFx = New System.Data.DataColumn("Acc_MstCrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAccIntFx)
                Me.columnAcc_MstDrAmortAccreFX = New System.Data.DataColumn("Acc_MstDrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccreFX)
                Me.columnAcc_MstCrAmortAccreFX = New System.Data.DataColumn("Acc_MstCrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccreFX)
                Me.columnAcc_MstDrWTHTax = New System.Data.DataColumn("Acc_MstDrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstDrWTHTax)
                Me.columnAcc_MstCrWTHTax = New System.Data.DataColumn("Acc_MstCrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_MstCrWTHTax)
                ' The length limits are applied after every column exists. qAssetAccType accepts
                ' at most 3 characters and the sixteen Acc_ columns at most 30 each.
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
            ''' Returns a detached typed row. The caller fills it and passes it to
            ''' Addsp_GetMstAccGLCodeRow, or to Rows.Add, before the row becomes part of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetMstAccGLCodeRow() As sp_GetMstAccGLCodeRow
                Return CType(Me.NewRow,sp_GetMstAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a row object, so every row in this table
            ''' is an sp_GetMstAccGLCodeRow. The casts in the add and event methods depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_GetMstAccGLCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates typed arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetMstAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first. The typed event is built and raised only if a handler
            ''' is attached, which the check on the event's backing delegate tests.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowChanged(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied to the row, after the base OnRowChanging has run,
            ''' and only if a handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowChanging(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted. The typed event carries the same row object, now
            ''' in its deleted state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowDeleted(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the deletion completes, after the base OnRowDeleting, and only if a
            ''' handler is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowDeleting(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending deletion remains for a later update. Passing a row that is
            ''' not in this table raises an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies XML serialization with a complex type for this table, and makes sure the
            ''' dataset's schema is in the schema set. It returns the same type object whether or
            ''' not the schema is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, with lax validation.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the table's row data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and this table's type
                ' name, so a reader can tell which typed table the data belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetMstAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are only compared when the set already holds something in the same
                ' target namespace. Otherwise the dataset schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both the new schema and each existing candidate are written to memory so
                    ' they can be compared byte for byte.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate, so bytes left over from a longer
                            ' earlier schema cannot change its length or contents.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only same-length candidates are compared in detail. For example, if
                            ' both are 1200 bytes and they differ at byte 40, s1 stops at position
                            ' 41, not 1200, and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the comparison itself advances
                                ' both streams. The loop stops at the first differing byte or at
                                ' the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already present, so the method returns without adding
                                ' another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no schema in the set has this target namespace, or when none of them
                ' is byte-identical. In the second case, a further schema with the same namespace
                ' joins the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' Each field holds one column of this table. The fields are bound when the table is
            ''' built or deserialized, and the column properties hand them out.
            ''' </summary>
            Private columnqFeeType As System.Data.DataColumn
            
            Private columnDescription As System.Data.DataColumn
            
            Private columnJournalDesc As System.Data.DataColumn
            
            Private columnDebitGLCode As System.Data.DataColumn
            
            Private columnDebitAssetAccType As System.Data.DataColumn
            
            Private columnCreditGLCode As System.Data.DataColumn
            
            Private columnCreditAssetAccType As System.Data.DataColumn
            
            Private columnFeeFlag As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before the columns are built. BeginInit and EndInit wrap
            ''' InitClass, so the table completes its initialization once, after all columns are
            ''' defined.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table and creates no columns itself.
            ''' table.DataSet must not be Nothing, because each comparison reads the dataset's
            ''' settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset's value. Settings inherited from the source dataset are
                ' left for this table's own dataset to supply.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied regardless of the dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and rows from the serialized data. InitVars
            ''' then binds the column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the bound DataColumn objects, so callers can address
            ''' columns without hard-coding names. Each returns Nothing until InitClass or InitVars
            ''' has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJournalDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitAssetAccType
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
