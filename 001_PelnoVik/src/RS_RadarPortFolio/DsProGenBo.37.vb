' Adds two nested table classes to the DsProGenBo data set. The first is the XML schema routine of
' sp_CheckPendingSettlementDataTable, which describes the table as a complex type and registers
' the data set's schema in a caller's schema set. The second is a strongly typed seven-column
' table of fund code, asset account type, currency code, ShortGL, description, debit amount and
' credit amount. Its public constructor builds the columns through InitClass. The deserialization
' constructor and Clone re-bind the cached column fields by name through InitVars. Each row-change
' override calls the base handler and then raises a matching typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_CheckPendingSettlementDataTable
            Inherits TypedTableBase(Of sp_CheckPendingSettlementRow)
            
            ''' <summary>
            ''' Builds a complex type holding two wildcard elements and two fixed attributes, then
            ''' makes sure the data set schema is in xs. It adds that schema only when none of the
            ''' schemas already held for the same target namespace compares equal to it byte by
            ''' byte. Either way it returns the same type object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard is optional and unbounded and accepts elements from the XML
                ' Schema namespace, with lax validation, so an inline schema may precede the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard is required and accepts content from the diffgram namespace;
                ' its MaxOccurs stays at the default of one.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" attribute carries the data set's namespace, and
                ' "tableTypeName" names the table class, so readers of the schema can tell which
                ' typed table it describes.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckPendingSettlementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is fetched before the check so that both the byte comparison
                ' and the final Add use the same object.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already has schemas under this target
                ' namespace; otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the data set schema once; s2 is reused and refilled for each
                    ' candidate schema.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write stops the previous candidate's bytes
                            ' from being compared against the next one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot hold the same bytes, so the byte
                            ' loop runs only for candidates of equal size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams, so the two positions
                                ' advance together. For 3-byte streams that differ at the second
                                ' byte, the loop stops after that read with s1.Position at 2,
                                ' which is not 3, so the search moves on to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Having read s1 to its end counts as a match, and the function
                                ' returns without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' falls through, or throws while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the data set
                ' schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _SELDALIX_GenerateEODTrialBalanceDataTable
            Inherits TypedTableBase(Of _SELDALIX_GenerateEODTrialBalanceRow)
            
            ''' <summary>
            ''' The column fields are filled by InitClass for a new table and by InitVars after
            ''' deserialization or Clone. The column properties only return these fields.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnShortGL As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnDebitAmt As DataColumn
            
            Private columnCreditAmt As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The table name contains a hyphen and so differs from the class name. BeginInit
                ' and EndInit bracket InitClass so the columns and their constraints are set up as
                ' one initialization.
                MyBase.New
                Me.TableName = "SELDALIX-GenerateEODTrialBalance"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString text rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data; InitVars
                ' then binds the fields to them by name, because InitClass is not run on this
                ' path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Count is Rows.Count, kept out of property browsers by the Browsable attribute.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The row at the given position is cast to the typed row; an index outside 0 to Count
            ''' minus one fails inside Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _SELDALIX_GenerateEODTrialBalanceRow
                Get
                    Return CType(Me.Rows(index),_SELDALIX_GenerateEODTrialBalanceRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, after the base
            ''' handlers have run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowChanging As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowChanged As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleting As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleted As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values go into ItemArray in the column order set by InitClass, so this parameter
            ''' order must stay in step with that order. The row is then appended and returned.
            ''' Constraints such as MaxLength and non-null columns apply when the values are stored
            ''' or the row is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal qFundCode As String, ByVal qAssetAccType As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal Description As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As _SELDALIX_GenerateEODTrialBalanceRow
                Dim row_SELDALIX_GenerateEODTrialBalanceRow As _SELDALIX_GenerateEODTrialBalanceRow = CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qAssetAccType, qCurrencyCode, ShortGL, Description, DebitAmt, CreditAmt}
                row_SELDALIX_GenerateEODTrialBalanceRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_SELDALIX_GenerateEODTrialBalanceRow)
                Return row_SELDALIX_GenerateEODTrialBalanceRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' After the base clone, InitVars points the cached fields at the columns of the
                ' clone itself, found by name.
                Dim cln As _SELDALIX_GenerateEODTrialBalanceDataTable = CType(MyBase.Clone,_SELDALIX_GenerateEODTrialBalanceDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls CreateInstance when it needs a fresh table, so clones and
                ' copies come out as this typed class.
                Return New _SELDALIX_GenerateEODTrialBalanceDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnDebitAmt = New DataColumn("DebitAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New DataColumn("CreditAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDescription.MaxLength = 500
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' These extended properties record the table's variable name and its hyphenated
                ' user name alongside the columns.
                Me.ExtendedProperties.Add("Generator_TableVarName", "_tableSELDALIX_GenerateEODTrialBalance")
                Me.ExtendedProperties.Add("Generator_UserTableName", "SELDALIX-GenerateEODTrialBalance")
            End Sub
            
            ''' <summary>
            ''' The new row starts with each column's default, so every non-null column must be
            ''' filled before the row is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function New_SELDALIX_GenerateEODTrialBalanceRow() As _SELDALIX_GenerateEODTrialBalanceRow
                ' The returned row is detached until it is passed to
                ' Add_SELDALIX_GenerateEODTrialBalanceRow.
                Return CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Overriding NewRowFromBuilder makes NewRow, and therefore both Add overloads and
                ' the row factory, produce the typed row class.
                Return New _SELDALIX_GenerateEODTrialBalanceRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' GetRowType reports the typed row class to the base table so that its row
                ' handling matches NewRowFromBuilder.
                Return GetType(_SELDALIX_GenerateEODTrialBalanceRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first. The typed event is raised only when a handler is
                ' attached, wrapping the same row cast to the typed class together with the
                ' original action.
                MyBase.OnRowChanged(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangedEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanged(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This follows the same pattern for the changing phase, so a handler sees the row
                ' before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangingEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanging(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After a delete the typed event still receives the row object, now in its deleted
                ' state.
                MyBase.OnRowDeleted(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleted(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The deleting notification reaches typed handlers before the row is marked
                ' deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleting(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Remove_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
                ' Rows.Remove takes the row out of the table at once instead of leaving it in the
                ' deleted state, so no pending delete remains for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
