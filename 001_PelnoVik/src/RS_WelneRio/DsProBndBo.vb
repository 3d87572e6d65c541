' Typed ADO.NET DataSet code for DsProBndBo: nested DataTable classes that hand out strongly typed
' rows, re-raise the base row events as typed events, and describe themselves to XML
' serialization. Each table's OnRowChanging, OnRowChanged, OnRowDeleting and OnRowDeleted
' overrides call the base first, then raise the typed event with the row cast to the table's row
' class, but only when a handler is attached. GetTypedTableSchema builds a wrapper complex type
' for a table and adds the whole DsProBndBo schema to the caller's XmlSchemaSet, unless its byte
' comparison finds that schema already there. The parameterless constructors set TableName and
' then run InitClass between BeginInit and EndInit; Clone and the serialization constructor call
' InitVars instead. The pGenerateShadowPortfolio table defines no columns, so its rows carry an
' empty item array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodBndValuationCheckingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodBndValuationCheckingRow)
            
            ''' <summary>
            ''' Runs after a row change is committed: the base call raises the untyped RowChanged
            ''' event first, then the typed event follows with the same action, so typed subscribers
            ''' always hear about a change after untyped ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event's implicit backing field is Nothing while no handler is attached;
                ' testing it skips building an event-args object for changes nobody listens to.
                If (Not (Me.sp_EodBndValuationCheckingRowChangedEvent) Is Nothing) Then
                    ' The CType throws InvalidCastException if e.Row is not an
                    ' sp_EodBndValuationCheckingRow, so every row in this table must be of that
                    ' class.
                    RaiseEvent sp_EodBndValuationCheckingRowChanged(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a proposed change is applied; e.Action tells handlers which kind of
            ''' change, for example Add or Change, is pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodBndValuationCheckingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodBndValuationCheckingRowChanging(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion; the row is then in the Deleted state, so handlers reading its
            ''' current values get an exception and must ask for the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodBndValuationCheckingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodBndValuationCheckingRowDeleted(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read normally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodBndValuationCheckingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodBndValuationCheckingRowDeleting(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright instead of marking it
            ''' Deleted, so no pending delete is left for an adapter to send back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodBndValuationCheckingRow(ByVal row As sp_EodBndValuationCheckingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared schema provider for XML serialization: returns a complex type whose body is
            ''' any XSD content followed by one diffgram element, and makes sure the full DsProBndBo
            ''' schema sits in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new, empty DsProBndBo is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how the schema object model
                ' writes maxOccurs="unbounded", so any number of XSD-namespace elements, including
                ' none, may lead the content.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements where a declaration is known and lets
                ' them pass where none is.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element
                ' must follow the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so an instance document giving any other
                ' namespace or table type name fails validation against this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodBndValuationCheckingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' TargetNamespace of the dataset's own schema is the key for the duplicate check
                ' that follows.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas under that namespace is a comparison needed;
                ' otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1; each candidate is serialized into
                        ' s2 on its own pass.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes, so s2's length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths skip the byte walk; a 1,180-byte dsSchema against a
                            ' 1,200-byte candidate moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams by one per test, so the loop ends
                                ' either at the end of s1 or just after the first pair of bytes
                                ' that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match: the type is returned
                                ' and xs is left without a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both buffers on every exit, including the early
                        ' Return inside the loop and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; either way the
                ' caller gets the same wrapper type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pGenerateShadowPortfolioDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGenerateShadowPortfolioRow)
            
            ''' <summary>
            ''' Sets TableName before InitClass; with InitClass empty, a new table of this class
            ''' starts with no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGenerateShadowPortfolio"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed shell from an existing table, copying settings only, never rows or
            ''' columns; table.DataSet is dereferenced, so a table that belongs to no DataSet makes
            ''' this throw NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet, so matching values are left to be inherited from whichever
                ' DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two en-US cultures count as equal and
                ' Locale is not set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base restores table state from info, then InitVars runs so
            ''' per-instance references are rebuilt from the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still includes rows marked Deleted until changes are accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGenerateShadowPortfolioRow
                Get
                    ' The index goes straight to Rows, so an out-of-range value throws
                    ' IndexOutOfRangeException; the cast holds because NewRowFromBuilder only
                    ' creates pGenerateShadowPortfolioRow objects.
                    Return CType(Me.Rows(index),pGenerateShadowPortfolioRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events mirror DataTable's row events with typed arguments; each is raised
            ''' from its matching On override after the base handlers.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGenerateShadowPortfolioRowChanging As pGenerateShadowPortfolioRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGenerateShadowPortfolioRowChanged As pGenerateShadowPortfolioRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGenerateShadowPortfolioRowDeleting As pGenerateShadowPortfolioRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGenerateShadowPortfolioRowDeleted As pGenerateShadowPortfolioRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGenerateShadowPortfolioRow(ByVal row As pGenerateShadowPortfolioRow)
                ' The row must come from this table's NewpGenerateShadowPortfolioRow; a row
                ' already attached to another table is refused by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGenerateShadowPortfolioRow() As pGenerateShadowPortfolioRow
                Dim rowpGenerateShadowPortfolioRow As pGenerateShadowPortfolioRow = CType(Me.NewRow,pGenerateShadowPortfolioRow)
                ' New Object(-1) {} is a zero-length array, matching this table's zero columns, so
                ' the row is added holding no values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpGenerateShadowPortfolioRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGenerateShadowPortfolioRow)
                Return rowpGenerateShadowPortfolioRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the copy through CreateInstance, which is why the cast to
                ' this class succeeds; InitVars then runs on the clone rather than on this table.
                Dim cln As pGenerateShadowPortfolioDataTable = CType(MyBase.Clone,pGenerateShadowPortfolioDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning this class keeps Clone and Copy producing typed tables.
                Return New pGenerateShadowPortfolioDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no columns to bind to fields; the constructors and Clone
            ''' still call it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so the constructor's BeginInit and EndInit bracket no column setup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGenerateShadowPortfolioRow() As pGenerateShadowPortfolioRow
                ' The new row is detached until it is passed to AddpGenerateShadowPortfolioRow.
                Return CType(Me.NewRow,pGenerateShadowPortfolioRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow goes through this factory, which is what makes every row this table
                ' creates a pGenerateShadowPortfolioRow and keeps the casts in Item and the event
                ' overrides valid.
                Return New pGenerateShadowPortfolioRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the DataTable base which row class this table holds.
                Return GetType(pGenerateShadowPortfolioRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run before the typed RowChanged event, as with the other event
                ' overrides here.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGenerateShadowPortfolioRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGenerateShadowPortfolioRowChanged(Me, New pGenerateShadowPortfolioRowChangeEvent(CType(e.Row,pGenerateShadowPortfolioRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised only when a handler exists; the typed row and e.Action reach handlers
                ' before the change is applied.
                If (Not (Me.pGenerateShadowPortfolioRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGenerateShadowPortfolioRowChanging(Me, New pGenerateShadowPortfolioRowChangeEvent(CType(e.Row,pGenerateShadowPortfolioRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The deleted row passed here can only be read through its Original version.
                If (Not (Me.pGenerateShadowPortfolioRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGenerateShadowPortfolioRowDeleted(Me, New pGenerateShadowPortfolioRowChangeEvent(CType(e.Row,pGenerateShadowPortfolioRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Handlers still see readable values here, before the row turns Deleted.
                If (Not (Me.pGenerateShadowPortfolioRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGenerateShadowPortfolioRowDeleting(Me, New pGenerateShadowPortfolioRowChangeEvent(CType(e.Row,pGenerateShadowPortfolioRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGenerateShadowPortfolioRow(ByVal row As pGenerateShadowPortfolioRow)
                ' Removes the row from the collection outright, leaving no Deleted row behind for
                ' later updates.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction as the provider in sp_EodBndValuationCheckingDataTable; only the
            ''' fixed tableTypeName differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The throwaway dataset instance supplies the namespace and schema used below.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count in the schema object
                ' model.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' One required diffgram element follows any schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed name ties the wrapper type to this table class.
                attribute2.FixedValue = "pGenerateShadowPortfolioDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Without an existing schema under the target namespace, the comparison is skipped
                ' and the schema is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Each pass starts with an empty s2 so byte counts reflect only the
                            ' current candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or just after the first differing byte
                                ' pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns early without adding the schema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path out of the Try, including the
                        ' early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Registers the dataset schema when no existing copy matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ReverseRepoBondDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of ReverseRepoBondDataRow)
            
            ''' <summary>
            ''' Same construction order as the other tables: TableName first, then InitClass wrapped
            ''' in BeginInit and EndInit so setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ReverseRepoBondData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table settings from an existing table that must belong to a DataSet,
            ''' since table.DataSet is read for each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting equal to the DataSet's is not copied, so it stays inherited from the
                ' DataSet this table later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: base state is restored from info first, and InitVars
            ''' must follow so per-instance references match the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
        End Class
        
    End Class
    
End Namespace
