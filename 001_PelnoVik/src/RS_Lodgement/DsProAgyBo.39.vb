' Defines a typed table for a four-column result (agent code, debit bank account number, pass
' flag, error message), along with several typed row classes that read and write values through
' their owning table's column objects. Each row is created through the table's NewRowFromBuilder,
' so the row constructor can cast its Table to the concrete table type and cache it. Property
' accessors then index the row by that table's column fields, which is why InitVars must rebind
' those fields after any Clone. Row notifications go through the DataTable On* overrides, which
' run the base handling first and then raise the typed event only when a handler is attached.
' GetTypedTableSchema builds an XML schema type for the table and adds the dataset schema to the
' supplied set, unless its byte comparison finds a matching schema already there.
Option Strict Off
Option Explicit On

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spUpdateOvrAgentPaymentIDNFlagDataTable
            Inherits TypedTableBase(Of spUpdateOvrAgentPaymentIDNFlagRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has handled the deletion, with the
            ''' event row cast to the typed row class and the original DataRowAction passed through
            ''' unchanged.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateOvrAgentPaymentIDNFlagRowDeleted As spUpdateOvrAgentPaymentIDNFlagRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUpdateOvrAgentPaymentIDNFlagRow(ByVal row As spUpdateOvrAgentPaymentIDNFlagRow)
                ' The row must come from this table (for example from
                ' NewspUpdateOvrAgentPaymentIDNFlagRow). DataRowCollection.Add throws
                ' ArgumentException for a row that belongs to another table or is already in this
                ' one.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUpdateOvrAgentPaymentIDNFlagRow(ByVal qAgentCode As String, ByVal DebitBankAccNo As String, ByVal PassFlag As Integer, ByVal ErrorMessage As String) As spUpdateOvrAgentPaymentIDNFlagRow
                ' NewRow builds the row through NewRowFromBuilder, which returns the typed row
                ' class, so this cast holds for every row made by this table.
                Dim rowspUpdateOvrAgentPaymentIDNFlagRow As spUpdateOvrAgentPaymentIDNFlagRow = CType(Me.NewRow,spUpdateOvrAgentPaymentIDNFlagRow)
                ' Values are placed by position, so the order must match the order in which
                ' InitClass adds columns. For example, ("A100", "12345", 1, "") puts 1 into
                ' PassFlag; swapping two entries here, or two columns in InitClass, silently moves
                ' values into the wrong columns or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, DebitBankAccNo, PassFlag, ErrorMessage}
                ' Assigning ItemArray converts each value to its column type and enforces
                ' MaxLength. A 16-character agent code against the limit of 15 throws
                ' ArgumentException before the row is ever added to the table.
                rowspUpdateOvrAgentPaymentIDNFlagRow.ItemArray = columnValuesArray
                ' The row is attached only after every value is set, so the table's add
                ' notifications see the complete row with action Add.
                Me.Rows.Add(rowspUpdateOvrAgentPaymentIDNFlagRow)
                Return rowspUpdateOvrAgentPaymentIDNFlagRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema through CreateInstance, so the result is this
                ' typed table, but its DataColumn objects are new. Without InitVars, the clone's
                ' column fields would stay unset, and typed accessors on its rows would not point
                ' at its own columns.
                Dim cln As spUpdateOvrAgentPaymentIDNFlagDataTable = CType(MyBase.Clone,spUpdateOvrAgentPaymentIDNFlagDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable.Clone and Copy call this to create the empty target, which keeps
                ' copies as this subclass instead of a plain DataTable.
                Return New spUpdateOvrAgentPaymentIDNFlagDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so these strings must match the names used in
                ' InitClass. A missing name yields Nothing, and any accessor that later uses that
                ' field fails.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnDebitBankAccNo = MyBase.Columns("DebitBankAccNo")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnErrorMessage = MyBase.Columns("ErrorMessage")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's ordinal, which the
                ' ItemArray-based add overload relies on: qAgentCode 0, DebitBankAccNo 1, PassFlag
                ' 2, ErrorMessage 3.
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnDebitBankAccNo = New DataColumn("DebitBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitBankAccNo)
                ' PassFlag is typed Integer, so a value written to it must convert to Integer, or
                ' the write throws instead of storing text.
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnErrorMessage = New DataColumn("ErrorMessage", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrorMessage)
                ' These limits apply to every write into the string columns, not only the add
                ' overload: 15 characters for the agent code, 20 for the account number and 500
                ' for the error message. PassFlag gets no limit because MaxLength applies only to
                ' string columns.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnDebitBankAccNo.MaxLength = 20
                Me.columnErrorMessage.MaxLength = 500
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUpdateOvrAgentPaymentIDNFlagRow() As spUpdateOvrAgentPaymentIDNFlagRow
                ' The returned row is detached. It takes part in the table, and in its events,
                ' only after it is passed to AddspUpdateOvrAgentPaymentIDNFlagRow.
                Return CType(Me.NewRow,spUpdateOvrAgentPaymentIDNFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every row it creates. Here the typed row constructor
                ' receives the builder and caches this table as its owner.
                Return New spUpdateOvrAgentPaymentIDNFlagRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' DataTable uses the row type when it allocates row arrays, for example results of
                ' Select, so those arrays hold this typed row class.
                Return GetType(spUpdateOvrAgentPaymentIDNFlagRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers on the DataTable run
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing while no handler is attached. Testing it
                ' skips building the typed event args when nobody listens.
                If (Not (Me.spUpdateOvrAgentPaymentIDNFlagRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdateOvrAgentPaymentIDNFlagRowChanged(Me, New spUpdateOvrAgentPaymentIDNFlagRowChangeEvent(CType(e.Row,spUpdateOvrAgentPaymentIDNFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is applied, and an exception thrown by a
                ' handler of either the base or the typed event cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdateOvrAgentPaymentIDNFlagRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdateOvrAgentPaymentIDNFlagRowChanging(Me, New spUpdateOvrAgentPaymentIDNFlagRowChangeEvent(CType(e.Row,spUpdateOvrAgentPaymentIDNFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is marked Deleted, so a handler reading its current column
                ' values gets DeletedRowInaccessibleException and must ask for the Original
                ' version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdateOvrAgentPaymentIDNFlagRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdateOvrAgentPaymentIDNFlagRowDeleted(Me, New spUpdateOvrAgentPaymentIDNFlagRowChangeEvent(CType(e.Row,spUpdateOvrAgentPaymentIDNFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values are still readable, which makes it the
                ' place to inspect a row before it is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdateOvrAgentPaymentIDNFlagRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdateOvrAgentPaymentIDNFlagRowDeleting(Me, New spUpdateOvrAgentPaymentIDNFlagRowChangeEvent(CType(e.Row,spUpdateOvrAgentPaymentIDNFlagRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUpdateOvrAgentPaymentIDNFlagRow(ByVal row As spUpdateOvrAgentPaymentIDNFlagRow)
                ' DataRowCollection.Remove deletes the row and accepts the change at once. No
                ' Deleted row is left behind for a later update pass, unlike calling Delete on the
                ' row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type holds a sequence of two lax wildcards, followed by two fixed attributes
                ' that identify the dataset namespace and this table's class name to schema
                ' consumers.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how the schema object model
                ' expresses zero-to-unbounded occurrences of the wildcard over the XML Schema
                ' namespace.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once, and it keeps the default
                ' MaxOccurs of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue makes the namespace attribute a constant equal to the dataset's
                ' namespace, so a document with another value fails validation against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdateOvrAgentPaymentIDNFlagDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when the set already holds schemas under the
                ' same target namespace; otherwise control falls straight through to the Add
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once, and each candidate from the
                        ' set is written to s2 for comparison against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write clears the previous candidate's
                            ' bytes, so a shorter schema cannot be compared with leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter. A 4000-byte serialization
                            ' is never compared byte by byte with a 4001-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops at the
                                ' end of s1 or after the first read where the two bytes differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema and the set does not receive
                                ' a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the comparison loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched. The dataset
                ' schema is then added so the returned type's references can resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _AgencyClosingDateHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, cast once in the constructor, so each property reaches its column
            ''' through a direct field instead of looking the column up by name.
            ''' </summary>
            Private tableAgencyClosingDateHst As _AgencyClosingDateHstDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is the table whose NewRowFromBuilder built this row. The cast fails if
                ' a table of any other type constructs this row class.
                Me.tableAgencyClosingDateHst = CType(Me.Table,_AgencyClosingDateHstDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClosingDate() As Date
                Get
                    ' No DBNull handling here, so a null ClosingDate makes the Date conversion
                    ' throw InvalidCastException directly rather than StrongTypingException.
                    Return CType(Me(Me.tableAgencyClosingDateHst.ClosingDateColumn),Date)
                End Get
                Set
                    ' Writing through the indexer runs the column's type conversion and raises the
                    ' table's Changing and Changed notifications for this row.
                    Me(Me.tableAgencyClosingDateHst.ClosingDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _AgencyProcessSequenceCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table reference, set from Me.Table in the constructor and used by every
            ''' property of this row class.
            ''' </summary>
            Private tableAgencyProcessSequenceCalsavo As _AgencyProcessSequenceCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires that this row was built by an
                ' _AgencyProcessSequenceCalsavoDataTable.
                Me.tableAgencyProcessSequenceCalsavo = CType(Me.Table,_AgencyProcessSequenceCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qScriptID() As String
                Get
                    ' A DBNull script id makes this String conversion throw InvalidCastException,
                    ' since this getter has no Try block.
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.qScriptIDColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.qScriptIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RootScript() As String
                Get
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.RootScriptColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.RootScriptColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sequence() As Integer
                Get
                    ' Sequence is read as Integer, so DBNull or a non-numeric stored value throws
                    ' on read.
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.SequenceColumn),Integer)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.SequenceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate is read as Date, and a DBNull value throws InvalidCastException
                    ' here.
                    Return CType(Me(Me.tableAgencyProcessSequenceCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableAgencyProcessSequenceCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GenAgentAccountHistRow
            Inherits DataRow
            
            ''' <summary>
            ''' The cached owning table is this row's only state; its column values are reachable
            ''' only through the DataRow indexer.
            ''' </summary>
            Private tablesp_GenAgentAccountHist As sp_GenAgentAccountHistDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails unless the row was created by an sp_GenAgentAccountHistDataTable.
                Me.tablesp_GenAgentAccountHist = CType(Me.Table,sp_GenAgentAccountHistDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GenerateAgentOverridingHstRow
            Inherits DataRow
            
            Private tablesp_GenerateAgentOverridingHst As sp_GenerateAgentOverridingHstDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Binds the row to its sp_GenerateAgentOverridingHstDataTable; this class exposes
                ' no typed column properties of its own.
                Me.tablesp_GenerateAgentOverridingHst = CType(Me.Table,sp_GenerateAgentOverridingHstDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GenerateAgentTrailerHistRow
            Inherits DataRow
            
            Private tablesp_GenerateAgentTrailerHist As sp_GenerateAgentTrailerHistDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Binds the row to its sp_GenerateAgentTrailerHistDataTable; values are read
                ' through the base indexer.
                Me.tablesp_GenerateAgentTrailerHist = CType(Me.Table,sp_GenerateAgentTrailerHistDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_RollAgentCommRow
            Inherits DataRow
            
            Private tablesp_RollAgentComm As sp_RollAgentCommDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Binds the row to its sp_RollAgentCommDataTable; the cast fails for rows built by
                ' any other table type.
                Me.tablesp_RollAgentComm = CType(Me.Table,sp_RollAgentCommDataTable)
            End Sub
            
        End Class
        
        Partial Public Class spGetAgentAccountCommDetailsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, used by the typed properties and by the Is...Null and Set...Null
            ''' helpers below.
            ''' </summary>
            Private tablespGetAgentAccountCommDetails As spGetAgentAccountCommDetailsDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires that the row was built by a
                ' spGetAgentAccountCommDetailsDataTable.
                Me.tablespGetAgentAccountCommDetails = CType(Me.Table,spGetAgentAccountCommDetailsDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    ' A DBNull CloseDate makes the Date conversion throw InvalidCastException,
                    ' which is rewrapped as StrongTypingException naming the column and table.
                    ' Callers should test IsCloseDateNull before reading.
                    Try 
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.CloseDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CloseDate' in table 'spGetAgentAccountCommDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.CloseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Try 
                        ' The same rewrapping applies to every InvalidCastException raised here,
                        ' not only DBNull, so the message can name DBNull even for other
                        ' conversion failures.
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.qAgentCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAgentCode' in table 'spGetAgentAccountCommDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.qAgentCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.CurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Currency' in table 'spGetAgentAccountCommDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.CurrencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.CommTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CommType' in table 'spGetAgentAccountCommDetails' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.CommTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFComm() As Decimal
                Get
                    Try 
                        ' BFComm is read as Decimal, and a DBNull value surfaces as
                        ' StrongTypingException through the catch below.
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.BFCommColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFComm' in table 'spGetAgentAccountCommDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.BFCommColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MonthComm() As Decimal
                Get
                    Try 
                        ' MonthComm follows the same pattern: a Decimal conversion, with DBNull
                        ' reported as StrongTypingException.
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.MonthCommColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MonthComm' in table 'spGetAgentAccountCommDetails' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.MonthCommColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummComm() As Decimal
                Get
                    Try 
                        ' CummComm is converted to Decimal, and a null value raises
                        ' StrongTypingException rather than returning zero.
                        Return CType(Me(Me.tablespGetAgentAccountCommDetails.CummCommColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CummComm' in table 'spGetAgentAccountCommDetails' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentAccountCommDetails.CummCommColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseDateNull() As Boolean
                ' True when the stored value is DBNull, which is exactly the case in which the
                ' CloseDate getter throws.
                Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.CloseDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseDateNull()
                ' Stores DBNull. After this call, reading CloseDate throws StrongTypingException
                ' until a date is assigned again.
                Me(Me.tablespGetAgentAccountCommDetails.CloseDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAgentCodeNull() As Boolean
                ' Test this before reading qAgentCode so that a null agent code does not raise
                ' StrongTypingException.
                Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.qAgentCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAgentCodeNull()
                ' Clears qAgentCode to DBNull through the indexer, which raises the same change
                ' notifications as an ordinary assignment.
                Me(Me.tablespGetAgentAccountCommDetails.qAgentCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurrencyNull() As Boolean
                ' Reports whether Currency holds DBNull, the case in which its getter throws.
                Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.CurrencyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurrencyNull()
                ' Stores DBNull in Currency, so later reads of the property throw until a value is
                ' set.
                Me(Me.tablespGetAgentAccountCommDetails.CurrencyColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCommTypeNull() As Boolean
                ' Reports whether CommType holds DBNull, the case in which its getter throws.
                Return Me.IsNull(Me.tablespGetAgentAccountCommDetails.CommTypeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCommTypeNull()
                ' Stores DBNull in CommType, so later reads of the property throw until a value is
                ' assigned again.
                Me(Me.tablespGetAgentAccountCommDetails.CommTypeColumn) = System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
