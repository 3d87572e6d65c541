' Provides strongly typed tables nested in the dsCALSAVOSystem DataSet: the row-creation, event
' and schema members of the investment type table, and the whole transaction list table. Columns
' are created once in InitClass and cached in fields, and InitVars rebinds those fields by name
' wherever the column objects may have been replaced, as after deserialization or cloning. Rows
' come from NewRowFromBuilder, so each row is the table's typed row class, and base row events are
' re-raised as typed events only when a handler is attached. GetTypedTableSchema lets XML
' serialization describe a table by referring to the DataSet schema, which it adds to the caller's
' schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOInvestmentTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOInvestmentTypeCalsavoRow)
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row, including from NewRow, so
            ''' returning the typed row here is what lets callers cast NewRow results to
            ''' aaDORDAVIOInvestmentTypeCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOInvestmentTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds, and must agree with the
            ''' class built in NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOInvestmentTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is committed: the base handlers fire first, then the typed
            ''' event carries the same action with the row already cast to the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The backing delegate of the event is tested so that the typed argument object is
                ' only built when at least one handler is attached.
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanged(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied, so a handler of the typed Changing event sees the
            ''' row with its proposed values and can still throw to cancel the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanging(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been deleted; the row passed along is in the Deleted state,
            ''' so reading its current values through the typed properties will fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleted(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleting(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no deletion is left to be sent back to a database by a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSchemaProviderAttribute asks for: a sequence of
            ''' any XML Schema content plus one diffgram element, with fixed attributes naming the
            ''' DataSet namespace and this table type, while the full DataSet schema is placed in
            ''' xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Schema content is optional and unbounded, and lax processing validates only the
                ' elements for which a declaration is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value means any instance document must carry exactly the
                ' DataSet namespace here.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOInvestmentTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is the one that the type above relies on, so it must end up in xs,
                ' either found there already or added below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Several schemas may share a target namespace, so finding the namespace alone
                ' does not prove this schema is present; each candidate is compared byte by byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1; s2 is emptied and reused for
                        ' each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and the loop stops at the first
                                ' differing pair or when s1 is exhausted; for two 500-byte streams
                                ' that differ at the 120th byte, the loop stops with Position 120,
                                ' which is short of 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Having read all of s1 counts as finding the schema already in
                                ' xs, so it is not added again and the type is returned.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched; adding a second
                ' copy is thus avoided only for exact byte matches.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOTransactionCalsavoListDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoListRow)
            
            ''' <summary>
            ''' These fields cache the table's six columns for the typed column properties; they are
            ''' set by InitClass on normal construction and rebound by InitVars elsewhere, and stay
            ''' Nothing until one of the two runs.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnEPFTrnCode As Global.System.Data.DataColumn
            
            Private columnEPFTrnCodeRev As Global.System.Data.DataColumn
            
            Private columnRunNoPrefix As Global.System.Data.DataColumn
            
            Private columnEInvClassification As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the columns and constraint are added
                ' as one initialization step.
                MyBase.New
                Me.TableName = "paaDORDAVIOTransactionCalsavoList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source overrides
                ' its DataSet's value, so a table that inherited those values keeps inheriting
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized stream, so
                ' InitVars only has to look them up by name instead of creating them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTrnCodeRevColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCodeRev
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RunNoPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRunNoPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvClassificationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvClassification
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers; the count includes rows in the Deleted state until changes
            ''' are accepted.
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOTransactionCalsavoListRow
                Get
                    ' Valid indexes run from 0 to Count minus 1; the cast holds because every row
                    ' is created by NewRowFromBuilder.
                    Return CType(Me.Rows(index),paaDORDAVIOTransactionCalsavoListRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowChanging As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowChanged As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowDeleting As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowDeleted As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from six strings in the same order the columns are added in InitClass,
            ''' so reordering either one shifts values into the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOTransactionCalsavoListRow(ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal EPFTrnCode As String, ByVal EPFTrnCodeRev As String, ByVal RunNoPrefix As String, ByVal EInvClassification As String) As paaDORDAVIOTransactionCalsavoListRow
                Dim rowpaaDORDAVIOTransactionCalsavoListRow As paaDORDAVIOTransactionCalsavoListRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc, EPFTrnCode, EPFTrnCodeRev, RunNoPrefix, EInvClassification}
                ' Values are checked as they are assigned: Nothing is stored as DBNull, so Nothing
                ' in any argument or a string longer than its column's MaxLength, such as a
                ' three-character qTrnCode, throws here before the row is added.
                rowpaaDORDAVIOTransactionCalsavoListRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key, so a qTrnCode already in the table throws a
                ' ConstraintException and the row is not added.
                Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoListRow)
                Return rowpaaDORDAVIOTransactionCalsavoListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoListRow
                Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIOTransactionCalsavoListDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOTransactionCalsavoListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnEPFTrnCode = MyBase.Columns("EPFTrnCode")
                Me.columnEPFTrnCodeRev = MyBase.Columns("EPFTrnCodeRev")
                Me.columnRunNoPrefix = MyBase.Columns("RunNoPrefix")
                Me.columnEInvClassification = MyBase.Columns("EInvClassification")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is stored as an XML element of type String with no expression.
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnEPFTrnCode = New Global.System.Data.DataColumn("EPFTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCode)
                Me.columnEPFTrnCodeRev = New Global.System.Data.DataColumn("EPFTrnCodeRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCodeRev)
                Me.columnRunNoPrefix = New Global.System.Data.DataColumn("RunNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRunNoPrefix)
                Me.columnEInvClassification = New Global.System.Data.DataColumn("EInvClassification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvClassification)
                ' The True argument makes this constraint the primary key, which FindByqTrnCode
                ' and Rows.Find depend on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
                ' Every column rejects nulls, so a row built with
                ' NewpaaDORDAVIOTransactionCalsavoListRow needs all six values set before it can
                ' be added.
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                ' MaxLength values are character counts: qTrnCode allows up to 2, TrnDesc 30, the
                ' two EPF codes and EInvClassification 5 each, and RunNoPrefix 1.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                Me.columnEPFTrnCode.AllowDBNull = false
                Me.columnEPFTrnCode.MaxLength = 5
                Me.columnEPFTrnCodeRev.AllowDBNull = false
                Me.columnEPFTrnCodeRev.MaxLength = 5
                Me.columnRunNoPrefix.AllowDBNull = false
                Me.columnRunNoPrefix.MaxLength = 1
                Me.columnEInvClassification.AllowDBNull = false
                Me.columnEInvClassification.MaxLength = 5
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOTransactionCalsavoListRow() As paaDORDAVIOTransactionCalsavoListRow
                Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Rows from NewRow are always paaDORDAVIOTransactionCalsavoListRow, which makes the casts
                ' in AddpaaDORDAVIOTransactionCalsavoListRow and NewpaaDORDAVIOTransactionCalsavoListRow valid.
                Return New paaDORDAVIOTransactionCalsavoListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            ''' <summary>
            ''' Re-raises a committed row change as the typed Changed event after the base handlers
            ''' have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanged(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, so a handler that throws stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanging(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row handed to handlers is already Deleted, so its current values can no longer
            ''' be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleted(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row is still readable, before it is marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleting(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
