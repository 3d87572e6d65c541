' Holds two typed tables nested in the DsProGenGST dataset: one stores transaction records keyed
' by a unique qGAFTrnID, with sixteen required columns, and the other stores client records with
' seven columns. InitClass creates a table's columns and constraints. InitVars re-reads the column
' fields by name whenever the columns already exist, such as after Clone or deserialization. Row
' edits pass through the DataTable base hooks first, and then the typed events are raised with the
' row cast to the typed row class. GetTypedTableSchema gives the XML schema type used for
' serialization, and adds the dataset schema to the caller's schema set only when an equal copy is
' not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAGSTGAFTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTGAFTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handling, while the change is still
            ''' pending, with the row already cast to BoAAAGSTGAFTrnRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowChanging As BoAAAGSTGAFTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base DataTable has applied the change; e.Action
            ''' tells handlers whether it was an add, change, commit or rollback.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowChanged As BoAAAGSTGAFTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row's values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowDeleting As BoAAAGSTGAFTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted; by then the row is in the Deleted state, so reading its
            ''' current values throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowDeleted As BoAAAGSTGAFTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGSTGAFTrnRow(ByVal row As BoAAAGSTGAFTrnRow)
                ' The row must come from this table's NewBoAAAGSTGAFTrnRow. Rows.Add throws if the
                ' row belongs to another table, if a required column still holds DBNull, or if its
                ' qGAFTrnID duplicates an existing row.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGSTGAFTrnRow( _
                        ByVal qGAFTrnID As String,  _
                        ByVal qScrTrnID As String,  _
                        ByVal qScrPolicyNo As String,  _
                        ByVal ScrUnderlyingValue As Decimal,  _
                        ByVal TaxInvoice As String,  _
                        ByVal qRecType As String,  _
                        ByVal qClientCode As String,  _
                        ByVal ItemType As String,  _
                        ByVal qTaxCode As String,  _
                        ByVal TrnDate As Date,  _
                        ByVal Currency As String,  _
                        ByVal ExchangeRateSF As Double,  _
                        ByVal ValueOfGood As Decimal,  _
                        ByVal GSTRate As Double,  _
                        ByVal GSTValue As Decimal,  _
                        ByVal SubmitPeriod As String) As BoAAAGSTGAFTrnRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowBoAAAGSTGAFTrnRow As BoAAAGSTGAFTrnRow = CType(Me.NewRow,BoAAAGSTGAFTrnRow)
                ' Positions must match the column order that InitClass creates, from qGAFTrnID at
                ' index 0 to SubmitPeriod at index 15. Swapping two String arguments, such as
                ' qScrTrnID and qScrPolicyNo, compiles and stores each value in the other's
                ' column.
                Dim columnValuesArray() As Object = New Object() {qGAFTrnID, qScrTrnID, qScrPolicyNo, ScrUnderlyingValue, TaxInvoice, qRecType, qClientCode, ItemType, qTaxCode, TrnDate, Currency, ExchangeRateSF, ValueOfGood, GSTRate, GSTValue, SubmitPeriod}
                ' Each value is checked against its column as it is assigned. For example, a
                ' four-character Currency against MaxLength 3 throws ArgumentException here,
                ' before the row is ever added.
                rowBoAAAGSTGAFTrnRow.ItemArray = columnValuesArray
                ' The unique check on qGAFTrnID runs only at this point, because the row was
                ' detached until now.
                Me.Rows.Add(rowBoAAAGSTGAFTrnRow)
                ' The returned row is already attached and in the Added state, so a caller must
                ' not pass it to AddBoAAAGSTGAFTrnRow again.
                Return rowBoAAAGSTGAFTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGAFTrnID(ByVal qGAFTrnID As String) As BoAAAGSTGAFTrnRow
                ' Find searches the primary key set up by the constraint in InitClass. It returns
                ' Nothing when no row has this qGAFTrnID, and string matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qGAFTrnID}),BoAAAGSTGAFTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then points the clone's column fields at the clone's own
                ' columns rather than this table's.
                Dim cln As BoAAAGSTGAFTrnDataTable = CType(MyBase.Clone,BoAAAGSTGAFTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base copy operations produce this typed table instead of a plain DataTable.
                Return New BoAAAGSTGAFTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. If a name is not found, the indexer returns
                ' Nothing and the matching typed column property then returns Nothing too.
                Me.columnqGAFTrnID = MyBase.Columns("qGAFTrnID")
                Me.columnqScrTrnID = MyBase.Columns("qScrTrnID")
                Me.columnqScrPolicyNo = MyBase.Columns("qScrPolicyNo")
                Me.columnScrUnderlyingValue = MyBase.Columns("ScrUnderlyingValue")
                Me.columnTaxInvoice = MyBase.Columns("TaxInvoice")
                Me.columnqRecType = MyBase.Columns("qRecType")
                Me.columnqClientCode = MyBase.Columns("qClientCode")
                Me.columnItemType = MyBase.Columns("ItemType")
                Me.columnqTaxCode = MyBase.Columns("qTaxCode")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnExchangeRateSF = MyBase.Columns("ExchangeRateSF")
                Me.columnValueOfGood = MyBase.Columns("ValueOfGood")
                Me.columnGSTRate = MyBase.Columns("GSTRate")
                Me.columnGSTValue = MyBase.Columns("GSTValue")
                Me.columnSubmitPeriod = MyBase.Columns("SubmitPeriod")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the column index order that the
                ' ItemArray in AddBoAAAGSTGAFTrnRow relies on. MappingType.Element makes each
                ' column an XML element when serialized.
                Me.columnqGAFTrnID = New Global.System.Data.DataColumn("qGAFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGAFTrnID)
                Me.columnqScrTrnID = New Global.System.Data.DataColumn("qScrTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqScrTrnID)
                Me.columnqScrPolicyNo = New Global.System.Data.DataColumn("qScrPolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqScrPolicyNo)
                Me.columnScrUnderlyingValue = New Global.System.Data.DataColumn("ScrUnderlyingValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnScrUnderlyingValue)
                Me.columnTaxInvoice = New Global.System.Data.DataColumn("TaxInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxInvoice)
                Me.columnqRecType = New Global.System.Data.DataColumn("qRecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRecType)
                Me.columnqClientCode = New Global.System.Data.DataColumn("qClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientCode)
                Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnItemType)
                Me.columnqTaxCode = New Global.System.Data.DataColumn("qTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTaxCode)
                Me.columnTrnDate = New Global.System.Data.DataColumn("TrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnExchangeRateSF = New Global.System.Data.DataColumn("ExchangeRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchangeRateSF)
                Me.columnValueOfGood = New Global.System.Data.DataColumn("ValueOfGood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueOfGood)
                Me.columnGSTRate = New Global.System.Data.DataColumn("GSTRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRate)
                Me.columnGSTValue = New Global.System.Data.DataColumn("GSTValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTValue)
                Me.columnSubmitPeriod = New Global.System.Data.DataColumn("SubmitPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubmitPeriod)
                ' The final True makes this constraint the table's primary key, which is what
                ' Rows.Find in FindByqGAFTrnID needs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqGAFTrnID}, true))
                ' Every column in this table is set to refuse DBNull. A row from
                ' NewBoAAAGSTGAFTrnRow starts with DBNull in each column, so adding it before all
                ' sixteen columns are filled throws NoNullAllowedException.
                Me.columnqGAFTrnID.AllowDBNull = false
                Me.columnqGAFTrnID.Unique = true
                ' MaxLength applies only to the String columns. The Decimal, Double and Date
                ' columns have no length limit.
                Me.columnqGAFTrnID.MaxLength = 20
                Me.columnqScrTrnID.AllowDBNull = false
                Me.columnqScrTrnID.MaxLength = 20
                Me.columnqScrPolicyNo.AllowDBNull = false
                Me.columnqScrPolicyNo.MaxLength = 50
                Me.columnScrUnderlyingValue.AllowDBNull = false
                Me.columnTaxInvoice.AllowDBNull = false
                Me.columnTaxInvoice.MaxLength = 20
                Me.columnqRecType.AllowDBNull = false
                ' qRecType and Currency hold at most three characters; for example, "ABCD" is
                ' refused.
                Me.columnqRecType.MaxLength = 3
                Me.columnqClientCode.AllowDBNull = false
                Me.columnqClientCode.MaxLength = 20
                Me.columnItemType.AllowDBNull = false
                Me.columnItemType.MaxLength = 20
                Me.columnqTaxCode.AllowDBNull = false
                Me.columnqTaxCode.MaxLength = 10
                Me.columnTrnDate.AllowDBNull = false
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                Me.columnExchangeRateSF.AllowDBNull = false
                Me.columnValueOfGood.AllowDBNull = false
                Me.columnGSTRate.AllowDBNull = false
                Me.columnGSTValue.AllowDBNull = false
                Me.columnSubmitPeriod.AllowDBNull = false
                Me.columnSubmitPeriod.MaxLength = 10
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGSTGAFTrnRow() As BoAAAGSTGAFTrnRow
                ' The new row is detached: it is not in Rows and no constraint is checked on it
                ' until it is passed to AddBoAAAGSTGAFTrnRow.
                Return CType(Me.NewRow,BoAAAGSTGAFTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Each row the table creates is built here, which is why the casts to
                ' BoAAAGSTGAFTrnRow in the event hooks hold.
                Return New BoAAAGSTGAFTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class to use when it creates typed row arrays.
                Return GetType(BoAAAGSTGAFTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so the untyped RowChanged handlers run before the
                ' typed one. The null test skips building the event argument when no typed handler
                ' is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAGSTGAFTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTGAFTrnRowChanged(Me, New BoAAAGSTGAFTrnRowChangeEvent(CType(e.Row,BoAAAGSTGAFTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: untyped RowChanging handlers run first, then the
                ' typed event is raised with the same Action.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGSTGAFTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTGAFTrnRowChanging(Me, New BoAAAGSTGAFTrnRowChangeEvent(CType(e.Row,BoAAAGSTGAFTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After the base call the row is already marked Deleted, so typed handlers should
                ' read only its Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGSTGAFTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTGAFTrnRowDeleted(Me, New BoAAAGSTGAFTrnRowChangeEvent(CType(e.Row,BoAAAGSTGAFTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleting handlers run before the typed ones; both see the row before
                ' it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGSTGAFTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTGAFTrnRowDeleting(Me, New BoAAAGSTGAFTrnRowChangeEvent(CType(e.Row,BoAAAGSTGAFTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGSTGAFTrnRow(ByVal row As BoAAAGSTGAFTrnRow)
                ' Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so no pending delete is left behind for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required, unlike the optional schema
                ' elements before it.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGSTGAFTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared with the dataset schema by serialized bytes. A match returns early so
                ' the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. Each candidate schema is then
                        ' rewritten into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for each candidate without
                            ' leftover bytes from the one before.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, a
                            ' 1200-byte and a 1180-byte schema are skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the end of s1 or at the first pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the schema already
                                ' in the set is kept and the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams, including when the loop returns
                        ' early on a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not in the set yet or no candidate matched, so the
                ' dataset schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaAAAGSTClientCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAAGSTClientCalsavoRow)
            
            ''' <summary>
            ''' Backing fields returned by the Column properties below, so callers can use a
            ''' DataColumn without looking it up by name.
            ''' </summary>
            Private columnqClientCode As Global.System.Data.DataColumn
            
            Private columnGSTNo As Global.System.Data.DataColumn
            
            Private columnGSTRegoDate As Global.System.Data.DataColumn
            
            Private columnqClientType As Global.System.Data.DataColumn
            
            Private columnContactPerson As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are built. BeginInit and EndInit bracket
                ' InitClass so that the settings made during it take effect together at EndInit.
                MyBase.New
                Me.TableName = "aaAAAGSTClientCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are overridden only where they differ from
                ' the source dataset, so otherwise the table inherits its dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, such as "en-US" against "en-GB",
                ' rather than by object identity.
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
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then points the typed column fields at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegoDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegoDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqClientType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContactPerson
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so it can
                    ' be higher than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAAGSTClientCalsavoRow
                Get
                    ' The index is zero-based, and an index outside the range of Rows throws. The
                    ' returned row may be in the Deleted state.
                    Return CType(Me.Rows(index),aaAAAGSTClientCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
