' Defines part of a typed DataSet and one nested typed table that holds instruction history rows.
' The private ShouldSerialize functions return false so that designers and serializers following
' the ShouldSerialize convention do not persist the matching table properties. SchemaChanged
' reruns InitVars when a collection change removes something, and GetTypedDataSetSchema builds the
' XML schema type for the set, adding the set's schema to a schema set only when an identical one
' is not already there. The nested table keeps one DataColumn field per column, which InitVars
' binds by name; its constructors, Clone and the serialization path call InitVars (or InitClass)
' so those fields are bound before typed access.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Under the ShouldSerialize naming convention, a component-model serializer looks for a
        ''' method named ShouldSerialize plus the property name. A false result means the property's
        ''' value is not written out, so the table it exposes is not persisted through that
        ''' property. Each of the functions below follows the same pattern for a different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOInstructionTrn() As Boolean
            ' A constant false means this table is never written through its property, whatever
            ' rows or schema it holds.
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCTMMapStockPdf() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The underscore in the name is part of the property name this function is matched
        ''' against, so both must keep exactly the same spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionMstHst_Overview() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The lower-case p after ShouldSerialize is part of the matched property name and must
        ''' stay as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepLorvoVexNavTwrrHstProductMarketValueChartData() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOUploadFieldCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOUploadSourceIDCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOUploadMapCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoIntBloombergAIMTrn() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCTMPositionTrn() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeCTMMatchedTradeRpt() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOTransactionTrn() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoDORDAVIOTransactionTrnHst() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCTMMapFundPdf() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handler for a collection change on this DataSet. Its arguments tell whether an item was
        ''' added, removed or the whole collection was refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only a Remove action reruns InitVars; Add and Refresh actions leave cached
            ' references untouched, so code that replaces tables by other means must rebind them
            ' itself.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this through the schema-provider convention to learn the XML shape
        ''' of the set. The return value is a complex type holding one xs:any wildcard in the set's
        ''' namespace. As a side effect, the set's full schema is placed in xs unless an identical
        ''' one is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A new instance is created only to read its Namespace and its serializable schema. It
            ' is not returned and not kept.
            Dim ds As DsProGenFo = New DsProGenFo
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' The wildcard lets any element from the set's namespace appear inside the returned
            ' type, so the real structure comes from the schema added to xs rather than from this
            ' type.
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' dsSchema describes all tables of the set, and its TargetNamespace is the key used to
            ' search xs below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds one or more schemas for the same target namespace, each is
            ' compared with dsSchema byte for byte, so the same schema is not added twice when
            ' this method runs more than once for one set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized form of dsSchema. s2 is reused for each candidate schema
                ' in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once, before the loop, because it stays the same for
                    ' every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero before each write stops bytes from a longer
                        ' earlier candidate from remaining at the end of the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match without reading any bytes. For
                        ' example, if s1 holds 900 bytes and a candidate writes 880, that
                        ' candidate is skipped at once.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their end after writing, so they are rewound
                            ' before the byte-by-byte walk.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and compares them. The
                            ' loop stops when s1's position reaches its length or when a read pair
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Ending with s1's position at its length counts as a match. The
                            ' existing schema is left in xs and the type is returned without
                            ' adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return inside the loop as well as on
                    ' normal exit, so both memory streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when xs had no schema for the namespace or when no candidate
            ' counted as a match. Adding dsSchema here makes later calls find it through the
            ' comparison above.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' One field is cached per column, so typed properties avoid a by-name lookup on every
            ''' access. InitVars assigns the fields; a column name missing from Columns leaves its
            ''' field Nothing.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqInstructionID As Global.System.Data.DataColumn
            
            Private columnqRepresentativeID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unit is taken as Decimal by the value-based Add overload, while PriceMax and
            ''' PriceMin are taken as Double.
            ''' </summary>
            Private columnUnit As Global.System.Data.DataColumn
            
            Private columnPriceType As Global.System.Data.DataColumn
            
            Private columnPriceMax As Global.System.Data.DataColumn
            
            Private columnPriceMin As Global.System.Data.DataColumn
            
            Private columnRemark As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The Date-typed columns, including ExpiryDate and the three timestamps, receive
            ''' value-type Dates from the Add overload, never Nothing.
            ''' </summary>
            Private columnExpiryDate As Global.System.Data.DataColumn
            
            Private columnEmail_Status As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnCreated_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCreated_User As Global.System.Data.DataColumn
            
            Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCancelled_User As Global.System.Data.DataColumn
            
            Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
            
            Private columnExecuted_User As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before BeginInit so that the table is already named while InitClass
            ''' runs between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed shell from an untyped table. The table must belong to a DataSet,
            ''' because table.DataSet is dereferenced with no check and throws
            ''' NullReferenceException when it is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the owning DataSet's setting.
                ' Otherwise the new table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name. For example, a table and a set that both report
                ' "en-US" give equal strings, so Locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values. Neither columns nor
                ' rows are copied, and InitVars is not called here, so the column fields stay
                ' Nothing until something binds them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor rebuilds the table, including its columns, from the serialized
            ''' data. InitVars must follow so the cached column fields point at the rebuilt columns
            ''' instead of staying Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field as is. It gives the DataColumn object
            ''' for use in expressions, sorting or binding, and returns Nothing if InitVars has not
            ''' bound that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' UnitColumn returns the same DataColumn object on every call until InitVars runs
            ''' again and reassigns the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceMax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMinColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceMin
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpiryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpiryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            ''' <summary>
            ''' Count is hidden from property browsers. It reports Rows.Count, which includes rows
            ''' marked Deleted until their changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnHstRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. The cast throws if the row
                    ' there is not a FoDORDAVIOInstructionTrnHstRow.
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events use the typed handler, so subscribers receive the row as a
            ''' FoDORDAVIOInstructionTrnHstRow without casting. They are declared in pairs, one
            ''' before and one after a change or delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanging As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanged As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleting As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleted As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that was already built, normally with this table's NewRow. Rows.Add
            ''' throws if the row already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. Because every Date parameter is a
            ''' value type, this overload cannot store DBNull in those columns; passing Nothing
            ''' stores Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOInstructionTrnHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qInstructionID As String,  _
                        ByVal qRepresentativeID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal Unit As Decimal,  _
                        ByVal PriceType As String,  _
                        ByVal PriceMax As Double,  _
                        ByVal PriceMin As Double,  _
                        ByVal Remark As String,  _
                        ByVal ExpiryDate As Date,  _
                        ByVal Email_Status As String,  _
                        ByVal Status As String,  _
                        ByVal Created_TimeStamp As Date,  _
                        ByVal Created_User As String,  _
                        ByVal Cancelled_TimeStamp As Date,  _
                        ByVal Cancelled_User As String,  _
                        ByVal Executed_TimeStamp As Date,  _
                        ByVal Executed_User As String) As FoDORDAVIOInstructionTrnHstRow
                ' NewRow goes through the table's row factory, and the cast assumes that factory
                ' produces the typed row class.
                Dim rowFoDORDAVIOInstructionTrnHstRow As FoDORDAVIOInstructionTrnHstRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
                ' ItemArray assigns by position, so the array must follow the order of the Columns
                ' collection. HistoryDate lands in column 0 and Executed_User in column 21, for 22
                ' values in all.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qInstructionID, qRepresentativeID, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, PriceType, PriceMax, PriceMin, Remark, ExpiryDate, Email_Status, Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Setting ItemArray converts each value to its column's type and throws if a value
                ' cannot be converted. It also throws if the array has more values than the table
                ' has columns.
                rowFoDORDAVIOInstructionTrnHstRow.ItemArray = columnValuesArray
                ' Constraints are checked when the row is added, not when values are set. If
                ' qInstructionID is the primary key, as FindByqInstructionID needs, a duplicate ID
                ' throws ConstraintException here and the row is not appended.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnHstRow)
                Return rowFoDORDAVIOInstructionTrnHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnHstRow
                ' Rows.Find searches on the primary key and throws MissingPrimaryKeyException if
                ' the table has none. When no row has that key it returns Nothing, and the cast
                ' passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure but no rows, and it builds the new table
                ' through CreateInstance, so the cast to the typed class succeeds. InitVars then
                ' binds the clone's fields to the clone's own Columns.
                Dim cln As FoDORDAVIOInstructionTrnHstDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what lets Clone and other base methods that
                ' build new tables produce a FoDORDAVIOInstructionTrnHstDataTable instead of a plain
                ' DataTable.
                Return New FoDORDAVIOInstructionTrnHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by looking its name up in Columns. It must run
            ''' whenever the column objects may have been replaced, as after deserialization or
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each name string must match a column's name as created. After a rename the
                ' lookup returns Nothing, and the next use of that Column property gives Nothing
                ' to the caller.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqInstructionID = MyBase.Columns("qInstructionID")
                Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                ' Unit, PriceMax and PriceMin are bound the same way as the text columns. Their
                ' types come from the columns themselves, not from this lookup.
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPriceType = MyBase.Columns("PriceType")
                Me.columnPriceMax = MyBase.Columns("PriceMax")
                Me.columnPriceMin = MyBase.Columns("PriceMin")
                Me.columnRemark = MyBase.Columns("Remark")
                Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
                Me.columnEmail_Status = MyBase.Columns("Email_Status")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
                Me.columnCreated_User = MyBase.Columns("Created_User")
                Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
                Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
                Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
                ' The assignments do not depend on each other, so their order does not matter.
                ' Adding a column means adding a field, a property and a matching line here.
                Me.columnExecuted_User = MyBase.Columns("Executed_User")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
