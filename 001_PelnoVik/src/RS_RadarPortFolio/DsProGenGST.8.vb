' Supplies typed DataSet members for DsProGenGST: a schema provider for the
' aaDORDAVIOExpPaymentTypeCalsavo table, a full table class for fn_CalcUTFUpfrontFee with two
' decimal columns, and typed row classes for the BoAAAGSTPmtRecTypeCalsavo and
' BoAAAGSTPmtTypeCalsavo tables. A table builds its columns in InitClass when constructed, and
' InitVars later re-binds the cached column fields by name after deserialization or cloning. Rows
' reach their values through the column objects held by their owning table, so row access depends
' on those fields being bound. Each GetTypedTableSchema returns an XML complex type describing its
' table and adds the dataset schema to the caller's schema set only when no byte-identical schema
' for that namespace is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOExpPaymentTypeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOExpPaymentTypeCalsavoRow)
            
            ''' <summary>
            ''' Builds the XML type for this table as a sequence of any-elements: zero or more from
            ''' the XML Schema namespace, then one from the DataSet diffgram namespace, both
            ''' processed laxly. It then shares the dataset schema with the caller's set, and the
            ''' same type is returned whether or not that schema was added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenGST is created only to read its Namespace and serializable
                ' schema; it is not kept.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded MaxOccurs is expressed, so any number of
                ' schema elements may precede the diffgram.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                ' The fixed namespace and tableTypeName attributes let a reader tie the XML type
                ' back to this dataset and this table class.
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOExpPaymentTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for this target namespace is a duplicate
                ' check needed; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1; each candidate is
                        ' rewritten into s2, which is truncated first so bytes from an earlier
                        ' candidate can't linger.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate whose
                            ' size differs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in lockstep until s1 ends or two bytes
                                ' differ. With 100 equal bytes the position reaches 100, the
                                ' length; if byte 40 differs, ReadByte has already advanced, so
                                ' the loop stops at position 40 and the match check fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so returning here
                                    ' keeps the set from getting the same schema twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return and on any exception, so both memory streams
                        ' are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class fn_CalcUTFUpfrontFeeDataTable
            Inherits TypedTableBase(Of fn_CalcUTFUpfrontFeeRow)
            
            ''' <summary>
            ''' Bound by InitClass on normal construction and by InitVars after deserialization or
            ''' Clone; the column properties return these fields.
            ''' </summary>
            Private columnUpfrontAmount As DataColumn
            
            Private columnUpfrontTax As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_CalcUTFUpfrontFee"
                ' BeginInit and EndInit bracket InitClass so the columns are added as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table without creating columns. The
                ' table must belong to a DataSet, since its CaseSensitive, Locale and Namespace
                ' are read for comparison and a missing DataSet makes that access fail.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only where they differ from the
                ' dataset's, so matching values stay inherited from the dataset rather than being
                ' fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the cached fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UpfrontAmountColumn() As DataColumn
                Get
                    Return Me.columnUpfrontAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UpfrontTaxColumn() As DataColumn
                Get
                    Return Me.columnUpfrontTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked deleted until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_CalcUTFUpfrontFeeRow
                Get
                    ' The cast holds because NewRowFromBuilder creates every row as
                    ' fn_CalcUTFUpfrontFeeRow; an index outside the row range throws from Rows.
                    Return CType(Me.Rows(index),fn_CalcUTFUpfrontFeeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, each after the base
            ''' DataTable handling has run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fn_CalcUTFUpfrontFeeRowChanging As fn_CalcUTFUpfrontFeeRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fn_CalcUTFUpfrontFeeRowChanged As fn_CalcUTFUpfrontFeeRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fn_CalcUTFUpfrontFeeRowDeleting As fn_CalcUTFUpfrontFeeRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fn_CalcUTFUpfrontFeeRowDeleted As fn_CalcUTFUpfrontFeeRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addfn_CalcUTFUpfrontFeeRow(ByVal row As fn_CalcUTFUpfrontFeeRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addfn_CalcUTFUpfrontFeeRow(ByVal UpfrontAmount As Decimal, ByVal UpfrontTax As Decimal) As fn_CalcUTFUpfrontFeeRow
                ' NewRow goes through NewRowFromBuilder, so the new row is already typed and
                ' carries this table's columns.
                Dim rowfn_CalcUTFUpfrontFeeRow As fn_CalcUTFUpfrontFeeRow = CType(Me.NewRow,fn_CalcUTFUpfrontFeeRow)
                ' Values must follow the column order set in InitClass. Adding (100, 6) gives
                ' UpfrontAmount 100 and UpfrontTax 6.
                Dim columnValuesArray() As Object = New Object() {UpfrontAmount, UpfrontTax}
                rowfn_CalcUTFUpfrontFeeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowfn_CalcUTFUpfrontFeeRow)
                Return rowfn_CalcUTFUpfrontFeeRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure into an instance from CreateInstance;
                ' InitVars then looks the columns up by name so the cached fields refer to the
                ' clone's own columns.
                Dim cln As fn_CalcUTFUpfrontFeeDataTable = CType(MyBase.Clone,fn_CalcUTFUpfrontFeeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Clone relies on this returning the typed table, so the cast in Clone succeeds.
                Return New fn_CalcUTFUpfrontFeeDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' A column lookup by a name that isn't in the table returns Nothing, leaving the
                ' matching property Nothing as well.
                Me.columnUpfrontAmount = MyBase.Columns("UpfrontAmount")
                Me.columnUpfrontTax = MyBase.Columns("UpfrontTax")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns are Decimal with no expression and are written as XML elements.
                Me.columnUpfrontAmount = New DataColumn("UpfrontAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontAmount)
                Me.columnUpfrontTax = New DataColumn("UpfrontTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontTax)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newfn_CalcUTFUpfrontFeeRow() As fn_CalcUTFUpfrontFeeRow
                Return CType(Me.NewRow,fn_CalcUTFUpfrontFeeRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The framework calls this for each new row, which is what makes the typed-row
                ' casts elsewhere in this class valid.
                Return New fn_CalcUTFUpfrontFeeRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(fn_CalcUTFUpfrontFeeRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first; the typed event is raised only when a handler is
                ' attached, which the hidden backing delegate field shows.
                If (Not (Me.fn_CalcUTFUpfrontFeeRowChangedEvent) Is Nothing) Then
                    ' The row is cast to the typed row and the original action is passed through,
                    ' so handlers see the same change as the untyped event.
                    RaiseEvent fn_CalcUTFUpfrontFeeRowChanged(Me, New fn_CalcUTFUpfrontFeeRowChangeEvent(CType(e.Row,fn_CalcUTFUpfrontFeeRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_CalcUTFUpfrontFeeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_CalcUTFUpfrontFeeRowChanging(Me, New fn_CalcUTFUpfrontFeeRowChangeEvent(CType(e.Row,fn_CalcUTFUpfrontFeeRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_CalcUTFUpfrontFeeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_CalcUTFUpfrontFeeRowDeleted(Me, New fn_CalcUTFUpfrontFeeRowChangeEvent(CType(e.Row,fn_CalcUTFUpfrontFeeRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_CalcUTFUpfrontFeeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_CalcUTFUpfrontFeeRowDeleting(Me, New fn_CalcUTFUpfrontFeeRowChangeEvent(CType(e.Row,fn_CalcUTFUpfrontFeeRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removefn_CalcUTFUpfrontFeeRow(ByVal row As fn_CalcUTFUpfrontFeeRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' deleted, so no deleted-row version remains for an update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as the other table's provider; only the
            ''' tableTypeName value differs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_CalcUTFUpfrontFeeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAGSTPmtRecTypeCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Set once in the constructor; every property below reads its column through this
            ''' reference.
            ''' </summary>
            Private tableBoAAAGSTPmtRecTypeCalsavo As BoAAAGSTPmtRecTypeCalsavoDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the owning table to reach its typed column properties. The row's table
                ' must be a BoAAAGSTPmtRecTypeCalsavoDataTable, or this cast throws.
                Me.tableBoAAAGSTPmtRecTypeCalsavo = CType(Me.Table,BoAAAGSTPmtRecTypeCalsavoDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qPmtRecType() As String
                Get
                    ' The row indexer returns DBNull for an empty field, which this cast to String
                    ' can't convert, so read a possibly missing value only after checking for it.
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn),String)
                End Get
                Set
                    ' Writes go through the row indexer, so the column's type conversion,
                    ' constraints and row-change events all apply.
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Same cast pattern as qPmtRecType: a stored Date comes back directly, but
                    ' DBNull can't be converted to Date.
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function GetBoAAAGSTPaymentTrnRows() As BoAAAGSTPaymentTrnRow()
                ' The relation is looked up by name; if this table has no such child relation, a
                ' zero-length array is returned, since an upper bound of -1 means no elements.
                If (Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo") Is Nothing) Then
                    Return New BoAAAGSTPaymentTrnRow(-1) {}
                Else
                    ' GetChildRows returns DataRow elements that were created as
                    ' BoAAAGSTPaymentTrnRow, so the array converts to the typed row array.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo")),BoAAAGSTPaymentTrnRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoAAAGSTPmtTypeCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning BoAAAGSTPmtTypeCalsavoDataTable, in the same way as the cached
            ''' table field of BoAAAGSTPmtRecTypeCalsavoRow.
            ''' </summary>
            Private tableBoAAAGSTPmtTypeCalsavo As BoAAAGSTPmtTypeCalsavoDataTable
            
        End Class
        
    End Class
    
End Namespace
