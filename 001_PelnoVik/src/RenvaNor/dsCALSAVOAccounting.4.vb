' Row-event forwarding, row removal and XML schema publication for the
' paaDORDAVIOPaymentModeCalsavoLookUp table, plus the pBoAAAGLChartCalsavoSelectRecCntBlockCnt
' table, which holds two read-only Integer columns named GLCount and BlockGLCount. Each table
' overrides the DataTable row hooks so that every base notification is raised again as a typed
' event carrying the row cast to its typed row class. Column fields are set in one of two ways:
' InitClass builds the columns when the table is constructed, and InitVars looks up existing
' columns by name after Clone or deserialization. The typed accessors only return those fields, so
' one of the two must have run before they are used. GetTypedTableSchema describes the lookup
' table to XML serialization, and it adds the data set's schema to the caller's schema set unless
' a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
        
        ''' <summary>
        ''' The base DataTable finishes its own Changed processing first, and then the change is
        ''' raised again as the typed RowChanged event. The event args wrap e.Row cast to the typed
        ''' row and pass e.Action through unchanged, so handlers see the same action (Add, Change,
        ''' Commit and so on) that the base reported.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' VB creates the ...Event field as the backing delegate of the declared event. It is
            ' Nothing while no handler is attached, so this check avoids building an args object
            ' that nobody would receive.
            If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanged(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a proposed change is applied. An exception thrown by a typed handler
        ''' propagates out of the operation that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanging(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row's state is Deleted, so a handler can read its values only through
        ''' the Original version. Reading current values from a deleted row throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is removed or marked deleted, so handlers can still read its
        ''' current values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright. Row.Delete, by contrast, only
        ''' marks the row, which lets an adapter update later send it as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table to XML serialization. The type has
        ''' open element content and two fixed attributes, one giving the data set namespace and one
        ''' giving this table's type name. As a side effect it registers the data set's full schema
        ''' in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A temporary data set instance supplies the namespace and the serializable schema.
            ' Apart from those two values, nothing from it is kept.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace
            ' with lax validation, so an inline schema may be present or absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard sets MinOccurs to 1 and leaves MaxOccurs at its default of 1, so
            ' exactly one element from the diffgram namespace is required after any schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIOPaymentModeCalsavoLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set schema is compared against what xs already holds and is added only when
            ' no matching copy is found below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas that share the data set's target namespace can be duplicates. If xs
            ' holds nothing under that namespace, the comparison is skipped and the schema is
            ' added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. Each existing schema in the
                    ' same namespace is serialized into s2, which is emptied with SetLength(0) on
                    ' every pass so bytes from an earlier schema cannot remain in it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test, and only then are both streams
                        ' rewound and read pairwise. The loop ends when s1 is exhausted or a byte
                        ' pair differs. For example, with two 5-byte streams that differ at the
                        ' third byte, that read moves s1 to position 3 and the loop exits. Since 3
                        ' is not 5, the next schema is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema to xs again. The Finally block still runs on
                            ' this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit from the Try, including the
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schemas under the target namespace, or when none of them
            ' matched during the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
        
        ''' <summary>
        ''' Set by InitClass at construction or by InitVars after Clone or deserialization.
        ''' GLCountColumn returns this field as it is, which may be Nothing if neither has run.
        ''' </summary>
        Private columnGLCount As Global.System.Data.DataColumn
        
        Private columnBlockGLCount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName first, then creates the columns between BeginInit and EndInit so that
        ''' column setup is handled as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAGLChartCalsavoSelectRecCntBlockCnt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but only those that differ from its
        ''' data set, so settings the table simply inherits from its data set stay inherited. The
        ''' table must belong to a data set, because table.DataSet is dereferenced. No columns are
        ''' created here, and the column fields stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by object identity.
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
        ''' Deserialization constructor. The base restores the columns from info, and InitVars then
        ''' binds the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlockGLCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockGLCount
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows that are marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the given position in Rows, cast to the typed row class. An index
        ''' outside the range throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            Get
                Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On... overrides below raise them with the
        ''' row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a typed row, usually one created by NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.
        ''' A row that already belongs to a table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills ItemArray in the column order that InitClass creates: GLCount first, then
        ''' BlockGLCount. For example, (12, 3) produces a row with GLCount 12 and BlockGLCount 3.
        ''' The ReadOnly flag does not block this, because it applies only once a row is in the
        ''' table and these values are set while the row is still detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal GLCount As Integer, ByVal BlockGLCount As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            Dim rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            Dim columnValuesArray() As Object = New Object() {GLCount, BlockGLCount}
            rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            Return rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow
        End Function
        
        ''' <summary>
        ''' The base Clone produces the new table through CreateInstance. InitVars then binds the
        ''' clone's column fields by name to the columns the clone actually holds, so they do not
        ''' stay unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations such as Clone produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A missing name makes the string indexer return Nothing,
        ''' and the matching ...Column accessor then returns Nothing too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGLCount = MyBase.Columns("GLCount")
            Me.columnBlockGLCount = MyBase.Columns("BlockGLCount")
        End Sub
        
        ''' <summary>
        ''' Creates both Integer columns as element-mapped with no expression, and marks them
        ''' ReadOnly only after adding them. Values can therefore be set on a new detached row but
        ''' not changed once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGLCount = New Global.System.Data.DataColumn("GLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCount)
            Me.columnBlockGLCount = New Global.System.Data.DataColumn("BlockGLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockGLCount)
            Me.columnGLCount.ReadOnly = true
            Me.columnBlockGLCount.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's columns. It is not counted in Rows until
        ''' it is passed to AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow() As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row the table creates is the typed row class.
        ''' GetRowType reports that same class to the base.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the lookup table: the base notification runs first, and the
        ''' typed event is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangedEvent) Is Nothing) Then
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangingEvent) Is Nothing) Then
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read, so handlers need its
        ''' Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletedEvent) Is Nothing) Then
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row can still be read here, before it is removed or marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletingEvent) Is Nothing) Then
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows outright, so it is not kept as a pending deletion the way
        ''' Row.Delete would keep it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
