' Defines strongly typed tables nested in the DsProGenBo DataSet: one fixes six constrained
' columns, one is a full table class that declares no columns of its own, and one declares typed
' row events. Each table overrides the DataTable row hooks so NewRow and loads create its own row
' class, and each OnRow override runs the base handler before raising a matching typed event that
' carries the cast row and its action. The spRollPendingList constructor wraps InitClass in
' BeginInit and EndInit, while Clone and the serialization constructor call InitVars afterwards.
' GetTypedTableSchema, named by the XmlSchemaProvider attribute, describes a table as wildcard XSD
' content followed by diffgram content. It also adds the DsProGenBo schema to the caller's schema
' set unless an existing schema under the same target namespace compares equal.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class FENNODEX_AIMS_CAVCDataTable
            Inherits System.Data.TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base RowChanging handlers have run and before
            ''' the new values are committed, with the row already cast to FENNODEX_AIMS_CAVCRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowChanging As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the change is in place; e.Action tells an add apart
            ''' from a change, a commit or a rollback.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowChanged As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, so handlers
            ''' can still read them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowDeleting As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked Deleted; reading its current values
            ''' then throws, so handlers that need the data should use the Deleting event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowDeleted As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element rather than
                ' an attribute when the table is written to XML.
                Me.columnID = New System.Data.DataColumn("ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnISIN = New System.Data.DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnAvgCost = New System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAccount = New System.Data.DataColumn("Account", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccount)
                Me.columnExchange = New System.Data.DataColumn("Exchange", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                Me.columnFixedValue = New System.Data.DataColumn("FixedValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedValue)
                ' ID is read-only and one character long: once the row is in the table, writing it
                ' throws, and a value such as "AB" is rejected for exceeding MaxLength 1.
                Me.columnID.ReadOnly = true
                Me.columnID.MaxLength = 1
                ' ISIN rejects DBNull, and a new string column value starts as DBNull, so a row
                ' added without an ISIN fails with NoNullAllowedException; values longer than 50
                ' characters are rejected.
                Me.columnISIN.AllowDBNull = false
                Me.columnISIN.MaxLength = 50
                ' MaxLength only applies to string columns, so the Decimal AvgCost gets no length
                ' limit here, only the read-only rule.
                Me.columnAvgCost.ReadOnly = true
                ' Account follows the same non-null rule as ISIN, with a 15-character cap, so a
                ' 16-character account string is rejected.
                Me.columnAccount.AllowDBNull = false
                Me.columnAccount.MaxLength = 15
                ' Exchange is read-only like ID but allows up to 100 characters.
                Me.columnExchange.ReadOnly = true
                Me.columnExchange.MaxLength = 100
                ' FixedValue carries the same read-only, one-character rules as ID.
                Me.columnFixedValue.ReadOnly = true
                Me.columnFixedValue.MaxLength = 1
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_CAVCRow() As FENNODEX_AIMS_CAVCRow
                ' NewRow goes through NewRowFromBuilder below, so the cast cannot fail; the row
                ' stays detached until added to Rows, and the ISIN and Account null checks apply
                ' only at that point.
                Return CType(Me.NewRow,FENNODEX_AIMS_CAVCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base table calls this whenever it needs a row object, so every row of this
                ' table, including rows created during a load, is a FENNODEX_AIMS_CAVCRow.
                Return New FENNODEX_AIMS_CAVCRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds row arrays, so such
                ' arrays hold FENNODEX_AIMS_CAVCRow objects.
                Return GetType(FENNODEX_AIMS_CAVCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged handlers see the change before the
                ' typed event; the Nothing check on the event's backing field skips building the
                ' argument when no one listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanged(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a base or typed handler here propagates out of the add,
                ' edit or commit that started the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanging(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: untyped RowDeleted handlers first, then the typed
                ' event only when it has a handler.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleted(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted; as with OnRowChanging, a throwing handler
                ' propagates out of the Delete call.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleting(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
                ' Rows.Remove takes the row out of the collection instead of marking it Deleted,
                ' so it no longer appears as a pending deletion in the table's change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the type the XML serializer uses for this table: zero or more
                ' XSD-namespace elements followed by at least one diffgram element, both validated
                ' laxly, plus two fixed attributes naming the dataset namespace and this table
                ' type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh DsProGenBo supplies the namespace and the full schema, so each call to
                ' this method constructs a whole dataset.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the schema object model Decimal.MaxValue stands for an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram part mandatory, so the table's data is described
                ' as a diffgram, which carries row states alongside values.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixed attribute values bind the serialized type to this dataset's namespace and
                ' to this table's type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FENNODEX_AIMS_CAVCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the whole DsProGenBo schema; that schema, not the
                ' small type above, is what gets added to xs further down.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing under this target namespace, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once; each existing schema is
                        ' rewritten into s2, truncated first by SetLength(0) so bytes from an
                        ' earlier, longer schema do not linger.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are never compared byte by byte; for
                            ' example 2,048 bytes against 2,050 moves straight on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each step reads one byte from each stream and stops at the first
                                ' unequal pair or when s1 reaches its end; the loop body is empty
                                ' because the reads in the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 at its end counts as a match, so the type is
                                ' returned and dsSchema is not added to xs again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema compared equal or none existed under the
                ' namespace; the dataset schema then joins xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spRollPendingListDataTable
            Inherits System.Data.TypedTableBase(Of spRollPendingListRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so column setup is applied as one
                ' initialization step before the table is used.
                MyBase.New
                Me.TableName = "spRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' table.DataSet must not be Nothing, since its CaseSensitive, Locale and Namespace are
            ''' read for comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source table overrides its DataSet's value,
                ' so a setting the source merely inherits stays inherited here and follows
                ' whichever dataset this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two distinct CultureInfo objects
                ' that both print as "en-US" count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data first; InitVars
                ' must come after it so any column fields bind to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted whose deletion has
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollPendingListRow
                Get
                    ' An index outside 0 to Count - 1 makes the Rows indexer throw.
                    Return CType(Me.Rows(index),spRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after base handlers and before the change is committed,
            ''' with the row cast to spRollPendingListRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanging As spRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the change is in place, with the row and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanged As spRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row's current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleting As spRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after which the row's current values can no longer be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleted As spRollPendingListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollPendingListRow(ByVal row As spRollPendingListRow)
                ' The row should come from NewspRollPendingListRow on this table; Rows.Add rejects
                ' a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollPendingListRow() As spRollPendingListRow
                ' A zero-length value array assigns no column, so the row keeps its default
                ' values; this table defines no columns in InitClass, so there are no values to
                ' pass.
                Dim rowspRollPendingListRow As spRollPendingListRow = CType(Me.NewRow,spRollPendingListRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRollPendingListRow)
                Return rowspRollPendingListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' spRollPendingListDataTable holds; InitVars then rebinds the copy's own fields.
                Dim cln As spRollPendingListDataTable = CType(MyBase.Clone,spRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class here lets the base Clone and Copy produce
                ' spRollPendingListDataTable rather than a plain DataTable.
                Return New spRollPendingListDataTable
            End Function
            
            ''' <summary>
            ''' Called by Clone and the serialization constructor to rebind column fields; this
            ''' table keeps no column fields, so there is nothing to look up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' No columns are declared, so any shape this table has comes from columns added later
            ''' through its Columns collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollPendingListRow() As spRollPendingListRow
                ' NewRow goes through NewRowFromBuilder, so the cast succeeds and the returned row
                ' stays detached until passed to AddspRollPendingListRow.
                Return CType(Me.NewRow,spRollPendingListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row the base table creates, through NewRow or a load, is built here as a
                ' spRollPendingListRow.
                Return New spRollPendingListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base class build row arrays of spRollPendingListRow.
                Return GetType(spRollPendingListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Base RowChanged handlers run first; the typed event is raised only when its
                ' backing field holds a handler.
                If (Not (Me.spRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanged(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A handler that throws here propagates out of the add, edit or commit that caused
                ' the change.
                If (Not (Me.spRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanging(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Same order as OnRowChanged, for deletions after the row is marked Deleted.
                If (Not (Me.spRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleted(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Runs before the row is marked Deleted, while its values are still readable.
                If (Not (Me.spRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleting(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollPendingListRow(ByVal row As spRollPendingListRow)
                ' Takes the row out of Rows rather than marking it Deleted, so it leaves no
                ' pending deletion behind.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This fixed name is the only value that tells the two table schemas apart.
                attribute2.FixedValue = "spRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' With nothing in xs under the target namespace, the dataset schema is added
                ' without comparison.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first unequal byte pair or the end of s1; ending at
                                ' s1's end returns without adding the schema again.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when no existing schema compared equal; the dataset schema is added once
                ' here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' The typed row events pass the row already cast to LorvoVexMasterExtRow together with
            ''' the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanging As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change to a LorvoVexMasterExtRow is in place, so handlers see the new
            ''' values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanged As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a LorvoVexMasterExtRow is marked Deleted, while its current values are
            ''' still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleting As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the row is marked Deleted, when its current values can no longer be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleted As LorvoVexMasterExtRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
