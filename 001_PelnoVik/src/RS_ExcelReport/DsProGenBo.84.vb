' Two strongly typed DataTable classes nested in the DsProGenBo DataSet, each holding rows of its
' own row class and offering typed add, create, remove and lookup members that pass through to the
' base table's Rows collection and NewRow. Rows are built through NewRowFromBuilder, so any row
' that NewRow produces is already the typed row class, which is why the CType casts in the add and
' create methods succeed. The first table passes the base table's change and delete notifications
' on as typed events, only after the base handler has run and only when a handler is attached.
' GetTypedTableSchema gives XML serialization the schema for the first table type and adds the
' parent DataSet's schema to the caller's schema set unless a byte-identical copy is already
' there. Clone depends on CreateInstance returning the typed class and then runs InitVars again on
' the copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
            Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, which runs before the row is marked deleted, so handlers
            ''' still see its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleting As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has entered the Deleted state, so reading
            ''' its current values then throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleted As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to this table or to another table, so
            ''' pass a detached row, such as one from Newsp_UpdateRatingStageFrmBPAMStaticRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                Dim rowsp_UpdateRatingStageFrmBPAMStaticRow As sp_UpdateRatingStageFrmBPAMStaticRow = CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' A zero-length array assigns no column, because ItemArray only sets as many
                ' columns as the array holds, so every column keeps the value NewRow gave it
                ' before the row is attached.
                rowsp_UpdateRatingStageFrmBPAMStaticRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateRatingStageFrmBPAMStaticRow)
                Return rowsp_UpdateRatingStageFrmBPAMStaticRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a table it gets from CreateInstance, and
                ' the override below returns the typed class, so this cast holds. The copy has no
                ' rows.
                Dim cln As sp_UpdateRatingStageFrmBPAMStaticDataTable = CType(MyBase.Clone,sp_UpdateRatingStageFrmBPAMStaticDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets Clone, and any other base operation
                ' that builds a sibling table, produce a typed table instead of a plain DataTable.
                Return New sp_UpdateRatingStageFrmBPAMStaticDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                ' The row is detached and not counted in Rows until it is passed to
                ' Addsp_UpdateRatingStageFrmBPAMStaticRow or Rows.Add. Dropping it unadded leaves
                ' the table unchanged.
                Return CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this for every row it makes, so the table only ever hands
                ' out the typed row class.
                Return New sp_UpdateRatingStageFrmBPAMStaticRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to expect when it creates typed row arrays.
                Return GetType(sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged listeners are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing while no handler is attached, and in that
                ' case no typed event arguments are built at all.
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangedEvent) Is Nothing) Then
                    ' e.Action carries the DataRowAction, for example Add for a newly attached row
                    ' or Change after a field edit.
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanged(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Called before the change is applied, so a typed handler that throws here stops
                ' the edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanging(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same order as the other overrides: base notification first, then the typed event
                ' if anyone subscribed.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleted(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws during deleting cancels the delete, because it runs before
                ' the row changes state.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleting(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                ' Rows.Remove deletes and accepts at once, so the row is gone without being left
                ' in the Deleted state for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type is a sequence of two wildcards plus two fixed attributes, the shape XML
                ' serialization expects for a typed table: an inline schema followed by a diffgram
                ' of the data.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax means an element is validated only when a schema for it is known and is
                ' otherwise accepted unchecked.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh DsProGenBo is used only to read the DataSet namespace and schema, so no
                ' rows from any live instance are involved.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UpdateRatingStageFrmBPAMStaticDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is only needed when the set already holds schemas for this
                ' target namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate already
                        ' in the set is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate stops bytes from a longer
                            ' earlier schema from surviving into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so only equal-length
                            ' candidates get the byte-by-byte pass.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. For two
                                ' 120-byte schemas that first differ at byte 40, both ReadByte
                                ' calls have advanced, so s1.Position ends at 40, not 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full-length match counts as the same schema. The type is
                                ' returned without adding, which keeps a duplicate schema out of
                                ' the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both streams are closed on every
                        ' path out of the comparison.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no identical schema was found, so the
                ' DataSet schema enters the set on this call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateBNDStagePdfHstDataTable
            Inherits TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
            
            ''' <summary>
            ''' The parameterless constructor used when a new empty table of this type is needed, as
            ''' CreateInstance does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateBNDStagePdfHst"
                ' BeginInit and EndInit wrap InitClass so that whatever setup it performs counts
                ' as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies another table's settings but not its columns or rows. table must belong to a
            ''' DataSet, because table.DataSet is dereferenced without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the owning DataSet, so a table
                ' that inherits the DataSet's value keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two CultureInfo objects
                ' with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart here and are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data, and InitVars
                ' then runs against the restored table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until changes are accepted, so
                    ' it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateBNDStagePdfHstRow
                Get
                    ' An index outside 0 to Count-1 throws, and a row in the Deleted state is
                    ' returned like any other.
                    Return CType(Me.Rows(index),sp_UpdateBNDStagePdfHstRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanging As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanged As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleting As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleted As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
                ' Same rule as the other table: the row must be detached, or Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                Dim rowsp_UpdateBNDStagePdfHstRow As sp_UpdateBNDStagePdfHstRow = CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' The empty array leaves every column at its NewRow default, and the row is then
                ' attached and returned.
                rowsp_UpdateBNDStagePdfHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateBNDStagePdfHstRow)
                Return rowsp_UpdateBNDStagePdfHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast depends on CreateInstance below returning this typed class, and
                ' InitVars then runs on the new copy.
                Dim cln As sp_UpdateBNDStagePdfHstDataTable = CType(MyBase.Clone,sp_UpdateBNDStagePdfHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone obtains its empty copy from here.
                Return New sp_UpdateBNDStagePdfHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                ' Returns a detached row, which is not in Rows and does not raise the table's row
                ' events until it is added.
                Return CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the base NewRow creates for this table passes through here, so the
                ' casts in the add and create methods hold.
                Return New sp_UpdateBNDStagePdfHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so the row arrays it builds use
                ' that class.
                Return GetType(sp_UpdateBNDStagePdfHstRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
