' Defines two typed DataTable classes nested in the dsCALSAVOAccounting DataSet: the end of the
' payment-mode lookup table (typed row events, row removal, XML schema provider) and a complete
' table holding two read-only Integer columns, GLCount and BlockGLCount. A new table gets its name
' set and InitClass builds its columns between BeginInit and EndInit. The serialization
' constructor and Clone rebind the column fields by name through InitVars. NewRowFromBuilder makes
' every NewRow produce the typed row class. The On* overrides run the DataTable behaviour first
' and then raise the matching typed event. GetTypedTableSchema adds the DataSet's schema to the
' caller's schema set unless its byte comparison finds a matching one there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Calls the base first, so handlers on the untyped DataTable.RowChanged event run
            ''' before the typed event; the row is cast to the typed row class, which relies on
            ''' NewRowFromBuilder having created it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanged(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; the base runs first, and an exception thrown
            ''' from either handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanging(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a deletion, with the affected row passed as the typed class together with
            ''' the action the base reported.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before a row is deleted; the base handlers run first and the typed handlers
            ''' see the row while it is still undeleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending deletion is left for a later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute and returns an open complex type: any
            ''' number of lax XML Schema elements followed by at least one lax diffgram element. It
            ''' also registers the DataSet's full schema in xs, which the type depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is needed only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, the DataSet namespace and this table's class
                ' name, so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOPaymentModeCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Compares only the schemas already registered under the same target namespace; if
                ' none exist the code falls through to add dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1 and then compared with each
                        ' candidate schema serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate stops bytes from a longer
                            ' earlier schema from being left at the end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads byte pairs in step and stops at the first unequal pair or
                                ' when s1 is used up; for example, with two 400-byte streams that
                                ' agree throughout, s1.Position ends at 400.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every exit path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' With no matching schema found, the DataSet schema is added so the type's
                ' references can be resolved.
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
            ''' Holds the GLCount column object; InitClass sets it for a new table, and InitVars
            ''' sets it after deserialization or cloning.
            ''' </summary>
            Private columnGLCount As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the BlockGLCount column object; it is set in the same places as columnGLCount.
            ''' </summary>
            Private columnBlockGLCount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name must be set before the columns are built; BeginInit and EndInit bracket
                ' InitClass.
                Me.TableName = "pBoAAAGLChartCalsavoSelectRecCntBlockCnt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only where the table differs from its DataSet, so settings
                ' that match are left to follow the DataSet the new table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only needs to look them up by name.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also includes rows marked Deleted that have not yet been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Get
                    ' An index outside the Rows range throws from the collection; otherwise the
                    ' row is cast to the typed class.
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events come in two pairs, Changing/Changed and Deleting/Deleted; each
            ''' handler receives the row as the typed class together with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal GLCount As Integer, ByVal BlockGLCount As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Dim rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                ' Values go in column order, so a call with (12, 3) gives GLCount 12 and
                ' BlockGLCount 3.
                Dim columnValuesArray() As Object = New Object() {GLCount, BlockGLCount}
                ' The values are assigned through ItemArray while the row is still detached,
                ' before Rows.Add, which the read-only columns permit.
                rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Return rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' After the base clone, InitVars points the typed column fields at the clone's own
                ' columns instead of leaving references to another table.
                Dim cln As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
                cln.InitVars
                Return (cln)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new table of the same type, so
                ' copies stay typed.
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The columns are found by name; if a column with that name is absent, the
                ' DataColumnCollection indexer returns Nothing and the field is left empty.
                Me.columnGLCount = MyBase.Columns("GLCount")
                Me.columnBlockGLCount = MyBase.Columns("BlockGLCount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns hold Integer values and map to XML elements, with no namespace
                ' given.
                Me.columnGLCount = New Global.System.Data.DataColumn("GLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCount)
                Me.columnBlockGLCount = New Global.System.Data.DataColumn("BlockGLCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockGLCount)
                ' Read-only columns reject changes to rows already added to the table, so these
                ' counts can only be set when a row is created.
                Me.columnGLCount.ReadOnly = true
                Me.columnBlockGLCount.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow() As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                ' The cast succeeds because NewRowFromBuilder creates the typed row class.
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this method, which is how every row of this table becomes
                ' the typed row class.
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the DataTable so that row arrays it creates use
                ' this type.
                Return GetType(pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base raises the untyped RowChanged first; the typed event follows with the
                ' same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, after the base handlers; an exception
                ' from a handler stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Notifies typed handlers after a deletion, passing the same row and action the
                ' base reported.
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Typed handlers run before the deletion takes effect, after the base handlers
                ' have run.
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                ' The row leaves the collection outright rather than staying in it with the
                ' Deleted state.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
