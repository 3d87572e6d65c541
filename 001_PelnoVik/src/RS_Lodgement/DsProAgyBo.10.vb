' Defines typed DataTable classes nested inside the DsProAgyBo DataSet. Each derives from
' TypedTableBase, so enumerating a table yields its own row type. Each table's shared
' GetTypedTableSchema is named by XmlSchemaProviderAttribute, so XML serialization calls it to
' describe the table. It returns a complex type that accepts an inline XSD schema followed by a
' diffgram, and it adds the whole DataSet schema to the caller's schema set unless an identical
' copy is already there. sp_ChangeAgentCodeDataTable declares no columns and forwards DataTable's
' row change and delete callbacks to typed events. _AgentLicenseInfoCalsavoDataTable keeps nine
' column references in private fields exposed through read-only properties.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class pGetTranAgentCodeDataTable
            Inherits TypedTableBase(Of pGetTranAgentCodeRow)
            
            ''' <summary>
            ''' Builds the schema type that describes this table when it is serialized to XML, and
            ''' as a side effect makes sure xs holds the DataSet's schema. The same type object is
            ''' returned whether or not xs was changed; only the state of xs differs between the two
            ''' exits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
                ' schema; no data from it is used.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' First particle: zero to Decimal.MaxValue elements from the XSD namespace, where
                ' Decimal.MaxValue is how XmlSchemaParticle expresses unbounded, processed laxly
                ' so an inline schema may come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the diffgram namespace, the format
                ' DataSet uses to write rows together with their change state; MaxOccurs is left
                ' at its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed-value attributes bind the type to the DataSet's namespace and to the
                ' name of this table class, so any instance must carry exactly these values.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTranAgentCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds some schema with the
                ' DataSet's target namespace; otherwise control falls straight through to the Add
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, which then serves as the
                        ' reference for every candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so no bytes from
                            ' an earlier, longer schema remain behind the new content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without a
                            ' byte comparison; for example, if s1 holds 2048 bytes and a candidate
                            ' writes 2050, that candidate is passed over at once.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are reset to 0 because writing left them at the
                                ' end of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: the condition itself reads one byte from
                                ' each stream on every pass and stops when s1 is exhausted or a
                                ' pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the existing
                                ' schema in xs is reused and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs lacked the target namespace or no candidate in it passed the
                ' comparison; the DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_ChangeAgentCodeDataTable
            Inherits TypedTableBase(Of sp_ChangeAgentCodeRow)
            
            ''' <summary>
            ''' Sets the table name first, then runs InitClass between BeginInit and EndInit, so
            ''' DataTable holds back initialization work until EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ChangeAgentCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from another table. CaseSensitive, Locale and Namespace are copied
            ''' only where the source overrides its DataSet's value; otherwise this table keeps
            ''' inheriting the value from whatever DataSet it joins. Prefix and MinimumCapacity are
            ''' always copied. table.DataSet must not be Nothing, because every comparison reads it.
            ''' No columns or rows are copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not by reference, so two equal
                ' cultures count as the same.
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
            ''' Deserialization constructor: the base restores the table from info, then InitVars
            ''' runs, the same step Clone applies to its copy.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property lists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. The cast holds because NewRowFromBuilder creates only
            ''' sp_ChangeAgentCodeRow instances, and an index outside 0 to Count - 1 throws from
            ''' Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ChangeAgentCodeRow
                Get
                    Return CType(Me.Rows(index),sp_ChangeAgentCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the matching OnRow overrides, always after
            ''' the base DataTable handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowChanging As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowChanged As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowDeleting As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowDeleted As sp_ChangeAgentCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that the caller has already built, normally through
            ''' Newsp_ChangeAgentCodeRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ChangeAgentCodeRow(ByVal row As sp_ChangeAgentCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and attaches a row in one step. The empty ItemArray matches the table having
            ''' no declared columns, so the row carries no values, and it is already in Rows when
            ''' returned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ChangeAgentCodeRow() As sp_ChangeAgentCodeRow
                Dim rowsp_ChangeAgentCodeRow As sp_ChangeAgentCodeRow = CType(Me.NewRow,sp_ChangeAgentCodeRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_ChangeAgentCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_ChangeAgentCodeRow)
                Return rowsp_ChangeAgentCodeRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, which is why the cast to this
            ''' class succeeds; InitVars then runs on the copy.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_ChangeAgentCodeDataTable = CType(MyBase.Clone,sp_ChangeAgentCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Must return this class so that the base Clone and related copies produce a typed
            ''' table rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_ChangeAgentCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Empty here, because this table keeps no column fields that would need re-reading
            ''' after Clone or deserialization.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so constructing this table defines no columns; the constructor still calls it
            ''' between BeginInit and EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not in Rows until passed to Addsp_ChangeAgentCodeRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_ChangeAgentCodeRow() As sp_ChangeAgentCodeRow
                Return CType(Me.NewRow,sp_ChangeAgentCodeRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this factory, so every row this table creates is an
            ''' sp_ChangeAgentCodeRow, which the casts in this class rely on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_ChangeAgentCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type, which it uses when it creates typed row arrays.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_ChangeAgentCodeRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, then raises the typed event only if a handler is
            ''' attached. sp_ChangeAgentCodeRowChangedEvent is the backing delegate field that
            ''' Visual Basic generates for the event, and it is Nothing when no handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_ChangeAgentCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_ChangeAgentCodeRowChanged(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the change that is about to happen; e.Action tells handlers whether
            ''' the row is being added, changed, committed or rolled back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_ChangeAgentCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_ChangeAgentCodeRowChanging(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern after a row has been deleted; e.Row is still the typed row object, now
            ''' in its deleted state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_ChangeAgentCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_ChangeAgentCodeRowDeleted(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern just before a row is deleted, raised while the row still has its
            ''' current values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_ChangeAgentCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_ChangeAgentCodeRowDeleting(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no deletion remains for a later update to send.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_ChangeAgentCodeRow(ByVal row As sp_ChangeAgentCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as in pGetTranAgentCodeDataTable; only
            ''' the tableTypeName fixed value differs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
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
                ' Changing this class name without updating this string would make the fixed
                ' attribute disagree with the actual table class.
                attribute2.FixedValue = "sp_ChangeAgentCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As above, the byte comparison runs only when xs already has a schema in the
                ' DataSet's target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared per candidate so each one is compared from an empty
                            ' stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads paired bytes until s1 ends or a pair differs; the Position
                                ' test that follows decides whether the schema is treated as
                                ' already present.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whichever way the method leaves the Try block.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The DataSet schema is added when no identical copy was found.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentLicenseInfoCalsavoDataTable
            Inherits TypedTableBase(Of _AgentLicenseInfoCalsavoRow)
            
            ''' <summary>
            ''' Each of the nine private column fields backs one read-only Column property below;
            ''' the getters return the field directly and never look a column up by name.
            ''' </summary>
            Private columnqAgentCode As DataColumn
            
            Private columnLicenseType As DataColumn
            
            Private columnLicenseNo As DataColumn
            
            Private columnEffectiveDate As DataColumn
            
            Private columnSuspendedDate As DataColumn
            
            Private columnRenewalDate As DataColumn
            
            Private columnTerminationDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' Sets the table name, which begins with an underscore, then runs InitClass between
            ''' BeginInit and EndInit, as the other tables do.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentLicenseInfoCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rules as the sp_ChangeAgentCodeDataTable constructor: inherited settings
            ''' are copied only where the source differs from its DataSet, and table.DataSet must
            ''' not be Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' After the base restores the table from serialized state, InitVars runs so the column
            ''' fields refer to the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the held DataColumn object for qAgentCode, for callers that need the column
            ''' itself rather than a row value; the same holds for each Column property that
            ''' follows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseTypeColumn() As DataColumn
                Get
                    Return Me.columnLicenseType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseNoColumn() As DataColumn
                Get
                    Return Me.columnLicenseNo
                End Get
            End Property
            
            ''' <summary>
            ''' The four date columns (effective, suspended, renewal, termination) are each exposed
            ''' separately, with no ordering enforced between them here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuspendedDateColumn() As DataColumn
                Get
                    Return Me.columnSuspendedDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RenewalDateColumn() As DataColumn
                Get
                    Return Me.columnRenewalDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TerminationDateColumn() As DataColumn
                Get
                    Return Me.columnTerminationDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are exposed like the others; nothing in this class fills them
            ''' automatically.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from designer property lists, as in
            ''' sp_ChangeAgentCodeDataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's row changing, changed, deleting and deleted
            ''' events, each carrying an _AgentLicenseInfoCalsavoRow through
            ''' _AgentLicenseInfoCalsavoRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowChanging As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowChanged As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowDeleting As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowDeleted As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
