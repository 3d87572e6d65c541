' Defines part of a typed ADO.NET DataSet holding two string-keyed tables: one with fifteen fixed
' columns named Col1 to Col15, and one whose columns are exposed as named DataColumn properties.
' Each table binds its column objects to cached fields, so typed accessors and row factories avoid
' looking up columns by name. Row changes flow from the base DataTable hooks into typed events
' that carry strongly typed rows. A static schema method lets XML serialization describe each
' table. It adds the dataset schema to the caller's schema set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateGAFTxtDataTable
            Inherits TypedTableBase(Of sp_GenerateGAFTxtRow)
            
            ''' <summary>
            ''' Raised after a row in this table has changed (added, modified and so on), once the
            ''' untyped DataTable.RowChanged event has fired; handlers receive the row already cast
            ''' to sp_GenerateGAFTxtRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGAFTxtRowChanged As sp_GenerateGAFTxtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGAFTxtRowDeleting As sp_GenerateGAFTxtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been marked deleted; reading its current
            ''' values then throws a DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGAFTxtRowDeleted As sp_GenerateGAFTxtRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built with Newsp_GenerateGAFTxtRow; the row must be
            ''' detached and must belong to this table, or Rows.Add throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenerateGAFTxtRow(ByVal row As sp_GenerateGAFTxtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call from fifteen positional values; the argument
            ''' order must match the column order set up in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenerateGAFTxtRow(ByVal Col1 As String, ByVal Col2 As String, ByVal Col3 As String, ByVal Col4 As String, ByVal Col5 As String, ByVal Col6 As String, ByVal Col7 As String, ByVal Col8 As String, ByVal Col9 As String, ByVal Col10 As String, ByVal Col11 As String, ByVal Col12 As String, ByVal Col13 As String, ByVal Col14 As String, ByVal Col15 As Integer) As sp_GenerateGAFTxtRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail
                ' for rows created by this table.
                Dim row As sp_GenerateGAFTxtRow = CType(Me.NewRow, sp_GenerateGAFTxtRow)
                Dim columnValuesArray() As Object = New Object() {Col1, Col2, Col3, Col4, Col5, Col6, Col7, Col8, Col9, Col10, Col11, Col12, Col13, Col14, Col15}
                ' Values are assigned while the row is still detached, which read-only columns
                ' allow; once the row is in Rows, changing a read-only column throws
                ' ReadOnlyException. Position n of the array fills column ordinal n, so Col15
                ' receives the Integer.
                row.ItemArray = columnValuesArray
                ' Adding the row fires OnRowChanging and OnRowChanged, which raise the typed
                ' events with Action = Add.
                Me.Rows.Add(row)
                Return row
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance that it gets from
            ''' CreateInstance, but that does not set the typed column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GenerateGAFTxtDataTable = CType(MyBase.Clone, sp_GenerateGAFTxtDataTable)
                ' Re-binds the columnColN fields to the clone's own DataColumn objects, so the
                ' clone's accessors do not return Nothing or columns of the source table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same type (Clone,
            ''' Copy and similar), so the copy is typed rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GenerateGAFTxtDataTable()
            End Function
            
            ''' <summary>
            ''' Points each cached column field at the column of the same name in Columns. It is
            ''' used after the columns already exist (clone, deserialization). A name that is
            ''' missing makes the DataColumnCollection indexer return Nothing, so that field stays
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCol1 = MyBase.Columns("Col1")
                Me.columnCol2 = MyBase.Columns("Col2")
                Me.columnCol3 = MyBase.Columns("Col3")
                Me.columnCol4 = MyBase.Columns("Col4")
                Me.columnCol5 = MyBase.Columns("Col5")
                Me.columnCol6 = MyBase.Columns("Col6")
                Me.columnCol7 = MyBase.Columns("Col7")
                Me.columnCol8 = MyBase.Columns("Col8")
                Me.columnCol9 = MyBase.Columns("Col9")
                Me.columnCol10 = MyBase.Columns("Col10")
                Me.columnCol11 = MyBase.Columns("Col11")
                Me.columnCol12 = MyBase.Columns("Col12")
                Me.columnCol13 = MyBase.Columns("Col13")
                Me.columnCol14 = MyBase.Columns("Col14")
                Me.columnCol15 = MyBase.Columns("Col15")
            End Sub
            
            ''' <summary>
            ''' Creates the fifteen columns in order Col1..Col15, which fixes their ordinals. The
            ''' ItemArray in Addsp_GenerateGAFTxtRow and any caller reading by index rely on this
            ''' order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCol1 = New DataColumn("Col1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol1)
                Me.columnCol2 = New DataColumn("Col2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol2)
                Me.columnCol3 = New DataColumn("Col3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol3)
                Me.columnCol4 = New DataColumn("Col4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol4)
                Me.columnCol5 = New DataColumn("Col5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol5)
                Me.columnCol6 = New DataColumn("Col6", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol6)
                Me.columnCol7 = New DataColumn("Col7", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol7)
                Me.columnCol8 = New DataColumn("Col8", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol8)
                Me.columnCol9 = New DataColumn("Col9", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol9)
                Me.columnCol10 = New DataColumn("Col10", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol10)
                Me.columnCol11 = New DataColumn("Col11", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol11)
                Me.columnCol12 = New DataColumn("Col12", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol12)
                Me.columnCol13 = New DataColumn("Col13", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol13)
                Me.columnCol14 = New DataColumn("Col14", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol14)
                ' Col15 is the only non-string column, which is why the Add overload takes Integer
                ' for its last argument.
                Me.columnCol15 = New DataColumn("Col15", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol15)
                ' Each column is made read-only after it is added. Rows are meant to be filled
                ' once (when loaded or through the Add overload) and not edited afterwards.
                Me.columnCol1.ReadOnly = true
                ' MaxLength applies only to string columns; assigning a longer string, for example
                ' two characters to Col1, throws an ArgumentException. Col15 gets no MaxLength
                ' because it holds Integer.
                Me.columnCol1.MaxLength = 1
                Me.columnCol2.ReadOnly = true
                Me.columnCol2.MaxLength = 150
                Me.columnCol3.ReadOnly = true
                Me.columnCol3.MaxLength = 10
                Me.columnCol4.ReadOnly = true
                Me.columnCol4.MaxLength = 4000
                Me.columnCol5.ReadOnly = true
                Me.columnCol5.MaxLength = 4000
                Me.columnCol6.ReadOnly = true
                Me.columnCol6.MaxLength = 4000
                Me.columnCol7.ReadOnly = true
                Me.columnCol7.MaxLength = 4000
                Me.columnCol8.ReadOnly = true
                Me.columnCol8.MaxLength = 57
                Me.columnCol9.ReadOnly = true
                Me.columnCol9.MaxLength = 50
                Me.columnCol10.ReadOnly = true
                Me.columnCol10.MaxLength = 50
                Me.columnCol11.ReadOnly = true
                Me.columnCol11.MaxLength = 50
                Me.columnCol12.ReadOnly = true
                Me.columnCol12.MaxLength = 3
                Me.columnCol13.ReadOnly = true
                Me.columnCol13.MaxLength = 50
                Me.columnCol14.ReadOnly = true
                Me.columnCol14.MaxLength = 50
                ' Col15 is only marked read-only; as an Integer column, a length limit would not
                ' apply to it.
                Me.columnCol15.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. It is not in Rows until passed to
            ''' Addsp_GenerateGAFTxtRow, so it can be filled freely before then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateGAFTxtRow() As sp_GenerateGAFTxtRow
                Return CType(Me.NewRow,sp_GenerateGAFTxtRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow and the row loading paths call this hook; returning the typed row
            ''' here is what makes every row of this table an sp_GenerateGAFTxtRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenerateGAFTxtRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds row arrays, for example
            ''' the results of Select, so those arrays can be cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenerateGAFTxtRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so that untyped RowChanged subscribers run before the typed
            ''' event. e.Action tells handlers whether the change was an Add, Change, Commit and so
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GenerateGAFTxtRowChanged(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied. An exception thrown by a handler of the base
            ''' RowChanging event stops the change, and the typed event is then never raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GenerateGAFTxtRowChanging(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GenerateGAFTxtRowDeleted(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row is still in its pre-delete state here, unlike in OnRowDeleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GenerateGAFTxtRowDeleting(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so it leaves no deleted row behind for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateGAFTxtRow(ByVal row As sp_GenerateGAFTxtRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table to XML serialization. It returns a
            ''' complex type holding any number of XML Schema elements followed by one diffgram
            ''' element, tagged with the dataset namespace and the table type name. It also makes
            ''' sure the dataset schema is present in xs exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so the
                ' inline schema part may repeat any number of times, including zero.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required; MaxOccurs stays at its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed attribute names the typed table class, so a reader of the schema can
                ' map the element back to this type.
                attribute2.FixedValue = "sp_GenerateGAFTxtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has schemas for the same target namespace is a duplicate
                ' check needed; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes this dataset's schema once into s1. It is then compared byte
                        ' for byte with each schema already registered under the namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied before each write
                            ' to keep leftovers from a longer earlier schema out of the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule out a match at once. Only schemas of equal
                            ' length go through the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until a byte differs or s1 ends.
                                ' Example with both 500 bytes long and the first difference at
                                ' offset 10: ReadByte has already advanced both, so the loop stops
                                ' with Position 11, not 500, and the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already in xs, so the method returns without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the method returns early from inside the
                        ' loop or falls through after no match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no namespace entry existed or no existing schema matched byte for
                ' byte, so an identical schema is never added twice.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenerateGSTGAFDataTable
            Inherits TypedTableBase(Of sp_GenerateGSTGAFRow)
            
            ''' <summary>
            ''' Builds an empty table named sp_GenerateGSTGAF; the column set-up runs between
            ''' BeginInit and EndInit so that it is treated as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateGSTGAF"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that takes its settings from an existing untyped table.
            ''' table.DataSet must not be Nothing, because the comparisons below dereference it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Otherwise this table keeps inheriting from
                ' whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, not by reference, so two
                ' equal cultures held in different objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no dataset-level value to inherit, so they are
                ' copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor. The base restores the columns and rows from info, then
            ''' InitVars binds the typed column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached DataColumn field. Passing it to a row's
            ''' indexer or to constraints avoids a name lookup, and the result is Nothing until the
            ''' fields have been bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGAFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqGAFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqScrTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrPolicyNoColumn() As DataColumn
                Get
                    Return Me.columnqScrPolicyNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScrUnderlyingValueColumn() As DataColumn
                Get
                    Return Me.columnScrUnderlyingValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxInvoiceColumn() As DataColumn
                Get
                    Return Me.columnTaxInvoice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRecTypeColumn() As DataColumn
                Get
                    Return Me.columnqRecType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ItemTypeColumn() As DataColumn
                Get
                    Return Me.columnItemType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTaxCodeColumn() As DataColumn
                Get
                    Return Me.columnqTaxCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDateColumn() As DataColumn
                Get
                    Return Me.columnTrnDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchangeRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueOfGoodColumn() As DataColumn
                Get
                    Return Me.columnValueOfGood
                End Get
            End Property
            
            ''' <summary>
            ''' GSTRateColumn and GSTValueColumn are exposed as separate columns; nothing in this
            ''' table derives one from the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRateColumn() As DataColumn
                Get
                    Return Me.columnGSTRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTValueColumn() As DataColumn
                Get
                    Return Me.columnGSTValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubmitPeriodColumn() As DataColumn
                Get
                    Return Me.columnSubmitPeriod
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, including rows that are marked Deleted but not yet accepted.
            ''' Browsable(false) hides it from the designer property grid.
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
            ''' Default indexer: table(i) returns the i-th row already typed. An index outside 0 to
            ''' Count - 1 makes Rows(index) throw IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateGSTGAFRow
                Get
                    ' Fails with InvalidCastException if Rows holds a row that was not created as
                    ' sp_GenerateGSTGAFRow.
                    Return CType(Me.Rows(index),sp_GenerateGSTGAFRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
