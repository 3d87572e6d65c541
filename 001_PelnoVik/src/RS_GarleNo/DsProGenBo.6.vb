' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet. The first shows
' only its row factory, event relays, row removal and XML schema provider. The second is complete:
' it builds a Decimal CummAmount column and a String qCPCode column, exposes them, and offers
' typed add, remove, index and clone members. Both tables route base DataTable row creation
' through NewRowFromBuilder, so every row is the typed row class. That is what lets the indexer
' and the typed RowChanging, RowChanged, RowDeleting and RowDeleted events cast rows without
' checks. GetTypedTableSchema adds the DataSet's schema to a schema set only when an equal one is
' not already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row, both from NewRow and while
        ''' loading data. Every row in this table is therefore a
        ''' pLorvoVexPositionTrnFundBrokerExpRow, and the casts in the event overrides below rely on
        ''' that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pLorvoVexPositionTrnFundBrokerExpRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so it can create and enumerate rows of the
        ''' matching type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexPositionTrnFundBrokerExpRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first and then relays the change as the typed event with the same
        ''' row and DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Event-suffixed field is the delegate that backs the declared event; Nothing
            ' means no handler is attached, so no event argument object is built.
            If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanged(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a proposed add or edit is applied. A handler sees the row through the
        ''' typed argument and receives the same action as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanging(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after Delete has marked the row; its current values can no longer be read, so
        ''' handlers should use e.Action or original versions only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted, so handlers can still read its current column
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnFundBrokerExpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove removes the row from the collection outright instead of marking it Deleted,
        ''' so no pending deletion remains for a data adapter to send; use the row's Delete to keep
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It is a sequence of any number of XML Schema
        ''' elements followed by one element in the DataSet diffgram namespace, both processed
        ''' laxly, plus fixed attributes naming the DataSet namespace and this table's type. It also
        ''' ensures xs holds the DataSet's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies the namespace for the fixed attribute and the
            ' full schema that is added to xs.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum occurrence.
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
            attribute2.FixedValue = "pLorvoVexPositionTrnFundBrokerExpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If xs already has schemas in the same target namespace, each is compared byte by
            ' byte with this one before anything is added, so repeated calls do not register a
            ' duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1; each candidate from xs is
                    ' then written into the reused s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes, so lengths and
                        ' content are compared only against the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first; schemas of different size are skipped
                        ' without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together until s1 is exhausted or a byte pair
                            ' differs. For example, two 4-byte streams that differ at the second
                            ' byte stop with s1.Position at 2, which is not 4, so the search
                            ' continues.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the whole search: type is returned and
                            ' xs is left unchanged.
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
            ' Reached when no schema shares the target namespace or none compared equal, so the
            ' DataSet schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
        
        ''' <summary>
        ''' Holds the CummAmount column. It is set by InitClass for a new table and rebound by
        ''' InitVars after deserialization or cloning, when InitClass does not run.
        ''' </summary>
        Private columnCummAmount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the qCPCode column and is kept in step with the table's columns the same way as
        ''' columnCummAmount.
        ''' </summary>
        Private columnqCPCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnComBrokerExp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value; otherwise this table keeps inheriting them from whatever DataSet
            ' holds it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two equal cultures held in different
            ' objects count as the same.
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummAmount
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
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
        ''' The cast cannot fail for rows made by this table, because NewRowFromBuilder creates only
        ''' this row type. An index outside 0 to Count minus 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnComBrokerExpRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionTrnComBrokerExpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow overrides only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowChanging As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowChanged As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowDeleting As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowDeleted As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnComBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnComBrokerExpRow
            Dim rowpLorvoVexPositionTrnComBrokerExpRow As pLorvoVexPositionTrnComBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
            ' Array order must match the column order set in InitClass, CummAmount then qCPCode;
            ' for example, 12.5 and "X1" set CummAmount to 12.5 and qCPCode to "X1".
            Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
            rowpLorvoVexPositionTrnComBrokerExpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionTrnComBrokerExpRow)
            Return rowpLorvoVexPositionTrnComBrokerExpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pLorvoVexPositionTrnComBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnComBrokerExpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexPositionTrnComBrokerExpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCummAmount = MyBase.Columns("CummAmount")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' Once a row is in the table, an attempt to change its CummAmount value is refused by
            ' the base table.
            Me.columnCummAmount.ReadOnly = true
            ' Together with MaxLength 20, this makes an add or edit fail when qCPCode is null or
            ' longer than 20 characters.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnComBrokerExpRow() As pLorvoVexPositionTrnComBrokerExpRow
            Return CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pLorvoVexPositionTrnComBrokerExpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexPositionTrnComBrokerExpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanged(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanging(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnComBrokerExpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
