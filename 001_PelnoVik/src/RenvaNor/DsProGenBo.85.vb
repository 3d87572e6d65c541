' Defines two strongly typed row tables inside the DsProGenBo DataSet,
' sp_UpdateRatingStageFrmBPAMStaticDataTable and sp_UpdateBNDStagePdfHstDataTable. Their InitClass
' bodies are empty, so neither table defines any columns. Rows come from NewRow, which the base
' DataTable routes to NewRowFromBuilder, so the casts in the indexer, the add methods and the
' event overrides all rely on rows being of the matching typed row class. The On... overrides let
' the base DataTable raise its own events first and then repeat each one as a typed event that
' carries the cast row and the action. GetTypedTableSchema builds the XML schema type used when
' the table is serialized, and adds the dataset schema to the caller's schema set unless an
' identical one is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
        Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base class has run its own deleting handlers;
        ''' handlers get the row already cast to the typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleting As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, when the row is already in the Deleted state, so reading its
        ''' current values inside a handler throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleted As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
            ' Adds a row the caller built with Newsp_UpdateRatingStageFrmBPAMStaticRow. Rows.Add
            ' throws if the row is already in a table or was created by another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
            ' Creates, fills and adds a row in one call. The value array is empty because the
            ' table has no columns, so assigning it changes nothing. Rows.Add then raises the
            ' changing and changed events with the Add action.
            Dim rowsp_UpdateRatingStageFrmBPAMStaticRow As sp_UpdateRatingStageFrmBPAMStaticRow = CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_UpdateRatingStageFrmBPAMStaticRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UpdateRatingStageFrmBPAMStaticRow)
            Return rowsp_UpdateRatingStageFrmBPAMStaticRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so the cast to this class
            ' holds. InitVars then rebinds column fields on the copy, which here has none to bind.
            Dim cln As sp_UpdateRatingStageFrmBPAMStaticDataTable = CType(MyBase.Clone,sp_UpdateRatingStageFrmBPAMStaticDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a fresh empty instance, as in Clone;
            ' returning this class keeps copies typed.
            Return New sp_UpdateRatingStageFrmBPAMStaticDataTable()
        End Function
        
        ''' <summary>
        ''' There are no column fields to cache, so nothing needs refreshing after Clone or
        ''' deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Defines the table's columns; the body is empty, so the table's schema has no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
            ' Returns a detached row holding default values. It joins the table only when passed
            ' to the Addsp_UpdateRatingStageFrmBPAMStaticRow overload that takes a row.
            Return CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, which is why every row this table creates can be cast to
            ' the typed row class.
            Return New sp_UpdateRatingStageFrmBPAMStaticRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of the typed row class, for example for the
            ' results of Select.
            Return GetType(sp_UpdateRatingStageFrmBPAMStaticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged handlers see the change before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            ' The event's hidden backing field is Nothing when no handler is attached, so the
            ' typed argument object is built only when someone listens.
            If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanged(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' If an untyped RowChanging handler throws, the exception leaves this method before
            ' the typed event is raised.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanging(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same order as the other overrides: base handlers run first, then the typed Deleted
            ' event if anyone subscribes.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleted(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Typed handlers run after the untyped RowDeleting handlers, while the row still holds
            ' its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleting(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
            ' Rows.Remove detaches the row instead of marking it Deleted as DataRow.Delete does,
            ' so a data adapter update will have no deletion to send for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type XML serialization uses for this table. It is a sequence of
            ' an optional, unbounded lax element from the XML Schema namespace followed by one
            ' required lax element from the diffgram namespace. Two fixed attributes name the
            ' dataset namespace and this table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is created only to read its namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses maxOccurs unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UpdateRatingStageFrmBPAMStaticDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is added only if no schema with the same serialized bytes is already
            ' registered under its target namespace. Repeated calls for several tables therefore
            ' add no duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' The Finally block closes both streams, including on the early Return inside the
                ' loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema, written once. Each candidate is written into
                    ' s2, which SetLength(0) empties first so bytes from an earlier candidate
                    ' never remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are skipped without reading. Candidates
                        ' of equal length are rewound and compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte advances both streams, and the loop stops at the end
                            ' of s1 or at the first pair that differs. For two 500-byte schemas
                            ' that differ at byte 10, the loop stops with s1.Position at 11, so
                            ' the check below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding dsSchema to xs.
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
            ' Reached when no schema is registered for the target namespace or no candidate
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UpdateBNDStagePdfHstDataTable
        Inherits TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
        
        ''' <summary>
        ''' Builds an empty table named after the stored procedure; this constructor is also what
        ''' CreateInstance uses for copies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before the BeginInit/EndInit pair; InitClass between them adds no
            ' columns for this table.
            Me.TableName = "sp_UpdateBNDStagePdfHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ' copied only when the source differs from its DataSet, so values the source inherits
            ' stay inherited on the new table. The source must belong to a DataSet because these
            ' comparisons read table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, for example "en-US" against "de-DE".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data. InitVars runs
            ' afterwards so any column fields would point at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted whose change has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateBNDStagePdfHstRow
            Get
                ' Valid indexes run from 0 to Count-1, and other values throw from the Rows
                ' collection. The cast depends on NewRowFromBuilder producing the typed row class.
                Return CType(Me.Rows(index),sp_UpdateBNDStagePdfHstRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateBNDStagePdfHstRowChanging As sp_UpdateBNDStagePdfHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateBNDStagePdfHstRowChanged As sp_UpdateBNDStagePdfHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateBNDStagePdfHstRowDeleting As sp_UpdateBNDStagePdfHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateBNDStagePdfHstRowDeleted As sp_UpdateBNDStagePdfHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
            ' Rows.Add raises the changing and changed events and throws for a row that already
            ' belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
            ' With no columns, the empty value array leaves the new row's values as they are
            ' before it is added.
            Dim rowsp_UpdateBNDStagePdfHstRow As sp_UpdateBNDStagePdfHstRow = CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_UpdateBNDStagePdfHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UpdateBNDStagePdfHstRow)
            Return rowsp_UpdateBNDStagePdfHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The copy comes from CreateInstance and then gets InitVars, as in the other table's
            ' Clone.
            Dim cln As sp_UpdateBNDStagePdfHstDataTable = CType(MyBase.Clone,sp_UpdateBNDStagePdfHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Keeps base-class copies of this table typed.
            Return New sp_UpdateBNDStagePdfHstDataTable()
        End Function
        
        ''' <summary>
        ''' Nothing to rebind, because this table has no column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so the table defined by the parameterless constructor has no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
            ' The row stays detached until passed to the Addsp_UpdateBNDStagePdfHstRow overload
            ' that takes a row.
            Return CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Ensures NewRow yields the typed row class that the indexer's cast expects.
            Return New sp_UpdateBNDStagePdfHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class so arrays the base class creates hold typed rows.
            Return GetType(sp_UpdateBNDStagePdfHstRow)
        End Function
        
    End Class
    
End Class
End Namespace
