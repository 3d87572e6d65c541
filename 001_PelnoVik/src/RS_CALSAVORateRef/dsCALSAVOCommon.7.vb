' Defines part of a strongly typed DataSet, dsCALSAVOCommon, whose nested table classes give typed
' access to rows and columns and re-raise the base DataTable's row events with typed arguments.
' Each table builds its columns inside BeginInit/EndInit, creates rows of its own row class
' through NewRowFromBuilder, and rebinds per-instance state through InitVars after cloning or
' deserialization. Each table's shared GetTypedTableSchema method is the XML schema provider for
' that table type. It builds a small complex type that points at the whole DataSet schema, and
' adds that schema to the caller's XmlSchemaSet only when no byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class StockViewDropListDataTable
            Inherits Global.System.Data.TypedTableBase(Of StockViewDropListRow)
            
            ''' <summary>
            ''' Runs the base deletion logic first, then re-raises the notification as the typed
            ''' StockViewDropListRowDeleted event, casting the affected row to StockViewDropListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' In Visual Basic the hidden StockViewDropListRowDeletedEvent field stays Nothing
                ' until a handler is attached, so this test avoids building the typed event
                ' arguments when nobody is listening.
                If (Not (Me.StockViewDropListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent StockViewDropListRowDeleted(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, so handlers of StockViewDropListRowDeleting
            ''' still see the row in its current state; the base call runs first, as in the other
            ''' overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.StockViewDropListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent StockViewDropListRowDeleting(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the Rows collection outright instead of marking it Deleted, so
            ''' no Delete entry is kept for a later AcceptChanges or update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveStockViewDropListRow(ByVal row As StockViewDropListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProviderAttribute on the table class; it returns a
            ''' type that points at the DataSet schema and makes sure that schema is in the
            ''' XmlSchemaSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the full schema that is compared and added below.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' so an inline schema may or may not come before the data; Lax validates them only
                ' where a declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one diffgram element; MinOccurs is 1 and
                ' MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" and "tableTypeName" attributes let a reader of the schema
                ' tell which DataSet namespace and which table class this type belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "StockViewDropListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the schema of the whole DataSet, not only of this
                ' table, so every table's provider adds the same schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If nothing in the set uses the DataSet's target namespace, the comparison is
                ' skipped and the schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written only once, to s1, and every schema
                        ' already in the set is compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each write, so a longer schema from an earlier
                            ' pass cannot leave trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; schemas whose serialized sizes
                            ' differ can never match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream, so both positions
                                ' move together; the loop stops at the end of s1 or at the first
                                ' differing byte. For example, with two 120-byte streams that
                                ' first differ at byte index 36, the loop stops with s1.Position
                                ' at 37, not 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No byte-identical schema was found, either because the namespace was absent or
                ' because every candidate differed, so the DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pExecQueryDataTable
            Inherits Global.System.Data.TypedTableBase(Of pExecQueryRow)
            
            ''' <summary>
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit so that
            ''' column and constraint setup is finished as a single initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pExecQuery"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table that belongs to a DataSet. Because it reads
            ''' table.DataSet, a table with no DataSet raises an exception here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's value; otherwise they are left unset, so this table keeps inheriting
                ' them from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they do not follow
                ' the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns and rows from the stream,
            ''' then InitVars refreshes any per-instance references to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from designers by Browsable(False); it simply reports Rows.Count, including
            ''' rows marked Deleted that are still in the collection.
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
            ''' Typed indexer that casts the row at the given position; an index outside 0 to
            ''' Count-1 makes the Rows collection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pExecQueryRow
                Get
                    Return CType(Me.Rows(index),pExecQueryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed forms of the DataTable row events; the On... overrides below raise them after
            ''' the base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowChanging As pExecQueryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowChanged As pExecQueryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowDeleting As pExecQueryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pExecQueryRowDeleted As pExecQueryRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built; it should come from NewpExecQueryRow on this
            ''' table, because the Rows collection rejects a row that was created by another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpExecQueryRow(ByVal row As pExecQueryRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' InitClass defines no columns, so a zero-length value array is assigned before the
            ''' new row is added and returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpExecQueryRow() As pExecQueryRow
                Dim rowpExecQueryRow As pExecQueryRow = CType(Me.NewRow,pExecQueryRow)
                ' New Object(-1) {} declares an array whose upper bound is -1, which is an empty
                ' array.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpExecQueryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpExecQueryRow)
                Return rowpExecQueryRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance made by CreateInstance;
            ''' InitVars then refreshes the clone's own column references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pExecQueryDataTable = CType(MyBase.Clone,pExecQueryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base methods such as Clone and Copy create the typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pExecQueryDataTable()
            End Function
            
            ''' <summary>
            ''' Called from Clone and from the deserialization constructor to rebind column
            ''' references; this table declares no columns, so there is nothing to bind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs once from the public constructor inside BeginInit/EndInit; it adds no columns
            ''' to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast to pExecQueryRow succeeds. The
            ''' row starts detached and must be passed to AddpExecQueryRow to join the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpExecQueryRow() As pExecQueryRow
                Return CType(Me.NewRow,pExecQueryRow)
            End Function
            
            ''' <summary>
            ''' Factory hook that the base NewRow uses, which makes every row created by this table
            ''' a pExecQueryRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pExecQueryRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds typed row arrays, for
            ''' example in Select.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pExecQueryRow)
            End Function
            
            ''' <summary>
            ''' Re-raises the base RowChanged notification as pExecQueryRowChanged; the base
            ''' handlers run first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pExecQueryRowChangedEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowChanged(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; an exception thrown from a handler propagates
            ''' out of the change and stops it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pExecQueryRowChangingEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowChanging(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Re-raises the base RowDeleted notification as pExecQueryRowDeleted with the row cast
            ''' to pExecQueryRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pExecQueryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowDeleted(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Re-raises the base RowDeleting notification before the row's state changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pExecQueryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pExecQueryRowDeleting(Me, New pExecQueryRowChangeEvent(CType(e.Row,pExecQueryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, unlike Delete, which only marks it for
            ''' a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepExecQueryRow(ByVal row As pExecQueryRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema-provider steps as in StockViewDropListDataTable; only the fixed
            ''' tableTypeName value differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value has to match the class name so that a schema reader can map the type
                ' back to pExecQueryDataTable.
                attribute2.FixedValue = "pExecQueryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the DataSet's target namespace are checked
                ' for a byte-for-byte duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares the two streams byte by byte in step; a full match
                                ' leaves s1.Position equal to s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both streams whether the method returns early, falls through or
                        ' fails.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Registers the DataSet schema when no identical copy was found in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOExchangeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExchangeCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name, then builds the exchange table's columns through InitClass
            ''' inside BeginInit/EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOExchangeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copying rule as the other tables: table.DataSet must exist, and CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' After the base restores data from the stream, InitVars points the column fields at
            ''' the restored columns so the typed column properties and typed row accessors keep
            ''' working.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object held in a field rather than looking it up by name, so
            ''' callers can index rows, bind data or build expressions without string lookups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExchgCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExchgCode
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for ExchgName, returned from its field in the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgName
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for qCountryID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for SettlementLeg.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementLegColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettlementLeg
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for LotRounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LotRoundingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLotRounding
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for KeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Column accessor for KeyInBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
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
            ''' Casts the row at the given position to aaDORDAVIOExchangeCalsavoRow; an out-of-range
            ''' index makes the Rows collection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOExchangeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOExchangeCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
