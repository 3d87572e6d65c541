' Defines a typed five-column table for the DsProBndBo DataSet, plus typed row classes for that
' DataSet's other tables. The table class builds its columns in InitClass. It exposes typed add,
' remove, index and row-change events, and describes itself to XML serialization through
' GetTypedTableSchema. Rows come from NewRowFromBuilder, so every row the table creates is of the
' typed row class. Each row constructor casts and caches its owning table, and its properties
' reach cells through that table's cached column objects. Those cached column fields are shared
' state: they must always refer to the columns actually held in Columns, which is why
' deserialization and Clone re-run InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProBndBo
    Inherits DataSet
    
    ''' <summary>
    ''' The XmlSchemaProviderAttribute makes XmlSerializer call the shared GetTypedTableSchema
    ''' method for this type's schema instead of reflecting over its members.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spUpdInvTypeCalcDataTable
        Inherits TypedTableBase(Of spUpdInvTypeCalcRow)
        
        ''' <summary>
        ''' Cached column references read by the ...Column properties and by typed rows; each must
        ''' point at the same-named column in Me.Columns, or typed reads and writes would address a
        ''' column this table does not own.
        ''' </summary>
        Private columnRemarks As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnAmount As DataColumn
        
        ''' <summary>
        ''' OriGL and NewGL are limited to six characters, and Remarks to 250, by InitClass.
        ''' </summary>
        Private columnOriGL As DataColumn
        
        Private columnNewGL As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spUpdInvTypeCalc"
            ' BeginInit/EndInit bracket the column setup so the table treats the whole InitClass
            ' run as one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing, because each comparison reads it. CaseSensitive,
            ' Locale and Namespace are copied only when they differ from the DataSet's, so
            ' matching values are left to be inherited from the containing DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, so two CultureInfo objects that
            ' print the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Only table-level settings are copied; no columns are created here, so the column
            ' fields stay Nothing until InitVars runs against columns added later.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Base deserialization restores the columns from info, and InitVars then rebinds the
            ' fields by name. InitClass is not used here because adding same-named columns again
            ' would throw DuplicateNameException.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriGLColumn() As DataColumn
            Get
                Return Me.columnOriGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewGLColumn() As DataColumn
            Get
                Return Me.columnNewGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdInvTypeCalcRow
            Get
                ' Rows(index) throws IndexOutOfRangeException when index is below 0 or at least
                ' Count. The cast holds because NewRowFromBuilder creates every row as
                ' spUpdInvTypeCalcRow.
                Return CType(Me.Rows(index),spUpdInvTypeCalcRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are typed counterparts of the base row notifications, raised from the
        ''' On... overrides below after the base handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdInvTypeCalcRowChanging As spUpdInvTypeCalcRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdInvTypeCalcRowChanged As spUpdInvTypeCalcRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdInvTypeCalcRowDeleting As spUpdInvTypeCalcRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUpdInvTypeCalcRowDeleted As spUpdInvTypeCalcRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
            ' Rows.Add throws ArgumentException if the row already belongs to a table or was
            ' created by a different table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUpdInvTypeCalcRow(ByVal Remarks As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal OriGL As String, ByVal NewGL As String) As spUpdInvTypeCalcRow
            Dim rowspUpdInvTypeCalcRow As spUpdInvTypeCalcRow = CType(Me.NewRow,spUpdInvTypeCalcRow)
            ' The array order must follow the column order built by InitClass: Remarks, AccDate,
            ' Amount, OriGL, NewGL. Moving a column there shifts every value here. Example:
            ' passing OriGL "ABCDEFG" (seven characters) makes this call throw, because OriGL's
            ' MaxLength is 6.
            Dim columnValuesArray() As Object = New Object() {Remarks, AccDate, Amount, OriGL, NewGL}
            rowspUpdInvTypeCalcRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUpdInvTypeCalcRow)
            Return rowspUpdInvTypeCalcRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone produces the copy through CreateInstance. InitVars then rebinds the
            ' copy's column fields to the columns the copy actually holds, so its typed accessors
            ' do not address another table's columns.
            Dim cln As spUpdInvTypeCalcDataTable = CType(MyBase.Clone,spUpdInvTypeCalcDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new instance of the same type, for example
            ' in Clone. Because New runs InitClass, the instance starts with the five columns.
            Return New spUpdInvTypeCalcDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The DataColumnCollection name indexer returns Nothing for an absent name, so a
            ' missing column leaves its field Nothing here rather than throwing.
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnOriGL = MyBase.Columns("OriGL")
            Me.columnNewGL = MyBase.Columns("NewGL")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each value serialize as a child element in the table's
            ' XML.
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnOriGL = New DataColumn("OriGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriGL)
            Me.columnNewGL = New DataColumn("NewGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewGL)
            ' MaxLength makes the table reject longer strings with an exception. For example,
            ' NewGL "ABCDEF" is accepted and "ABCDEFG" is rejected.
            Me.columnRemarks.MaxLength = 250
            Me.columnOriGL.MaxLength = 6
            Me.columnNewGL.MaxLength = 6
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdInvTypeCalcRow() As spUpdInvTypeCalcRow
            ' The new row is detached and holds default values; it joins the table only after
            ' AddspUpdInvTypeCalcRow.
            Return CType(Me.NewRow,spUpdInvTypeCalcRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow and data loading create rows through this hook. Returning the typed row here
            ' is what lets the casts in Item, NewspUpdInvTypeCalcRow and the event overrides
            ' succeed.
            Return New spUpdInvTypeCalcRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base DataTable, which uses it when it creates
            ' arrays of rows.
            Return GetType(spUpdInvTypeCalcRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base runs first, so untyped RowChanged handlers see the change before typed
            ' ones. The ...Event field is the event's backing delegate; it is Nothing when no
            ' handler is attached, and then no event object is built.
            MyBase.OnRowChanged(e)
            If (Not (Me.spUpdInvTypeCalcRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowChanged(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so an exception thrown by a handler
            ' here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdInvTypeCalcRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowChanging(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' In this event e.Row is already deleted, so a handler reading its current values gets
            ' DeletedRowInaccessibleException; it must read DataRowVersion.Original instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdInvTypeCalcRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowDeleted(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires while the row is still readable, so handlers can inspect its current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdInvTypeCalcRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdInvTypeCalcRowDeleting(Me, New spUpdInvTypeCalcRowChangeEvent(CType(e.Row,spUpdInvTypeCalcRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdInvTypeCalcRow(ByVal row As spUpdInvTypeCalcRow)
            ' Rows.Remove takes the row out of the collection immediately, leaving no Deleted row
            ' behind, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProBndBo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace,
            ' such as an inline schema. The second requires exactly one diffgram element, because
            ' MaxOccurs keeps its default of 1.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed attributes namespace and tableTypeName record which DataSet namespace and
            ' which table class the serialized content belongs to.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdInvTypeCalcDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to xs only if no schema with the same target namespace
            ' is already there byte for byte, so repeated calls do not register duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated and refilled for each candidate schema, while s1 keeps
                        ' the DataSet schema written once.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so only equal-length
                        ' candidates reach the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The two ReadByte calls advance both streams together, and AndAlso
                            ' stops reading at the end of s1. Example: with two 1200-byte streams
                            ' that first differ at zero-based byte 36, the loop exits with
                            ' Position 37.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only when every byte matched; in the example
                            ' above 37 is not 1200, so the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent, or when no candidate matched byte for
            ' byte. In the second case a further schema is added under the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodBndValuationCheckingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cast once in the constructor.
        ''' </summary>
        Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose builder created this row. The cast throws
            ' InvalidCastException if that table is not an sp_EodBndValuationCheckingDataTable.
            Me.tablesp_EodBndValuationChecking = CType(Me.Table,sp_EodBndValuationCheckingDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGenerateShadowPortfolioRow
        Inherits DataRow
        
        Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' As in the other row classes, the owning table is cast once here; a table of another
            ' type makes the cast throw.
            Me.tablepGenerateShadowPortfolio = CType(Me.Table,pGenerateShadowPortfolioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReverseRepoBondDataRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caching the typed table lets the properties below reach their column objects
            ' directly instead of looking each one up by name on every access.
            Me.tableReverseRepoBondData = CType(Me.Table,ReverseRepoBondDataDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' The Object-to-String cast goes through VB conversion rules, which Option Strict
                ' Off permits without an explicit conversion call.
                Return CType(Me(Me.tableReverseRepoBondData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoBondData.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' A DBNull cell cannot be cast to Decimal. The resulting InvalidCastException
                    ' is rethrown as StrongTypingException naming the column, so callers should
                    ' test IsUnitFaceValueNull before reading.
                    Return CType(Me(Me.tableReverseRepoBondData.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'ReverseRepoBondData' is DBNull.", e)
                End Try
            End Get
            Set
                ' Decimal is a value type, so assigning Nothing through this property stores 0,
                ' not null; use SetUnitFaceValueNull to clear the cell.
                Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' This getter has no DBNull handling, so a null cell surfaces as a plain
                ' InvalidCastException from the cast.
                Return CType(Me(Me.tableReverseRepoBondData.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoBondData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sendFreezeUnit() As Decimal
            Get
                Try 
                    ' As with UnitFaceValue, a DBNull cell becomes a StrongTypingException;
                    ' IssendFreezeUnitNull is the check to make first.
                    Return CType(Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'sendFreezeUnit' in table 'ReverseRepoBondData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketPrice() As Double
            Get
                ' The stored value is cast to Double; a DBNull cell throws InvalidCastException.
                Return CType(Me(Me.tableReverseRepoBondData.MarketPriceColumn),Double)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.MarketPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' MarketValueSC is read as Decimal, unlike MarketPrice, which is read as Double.
                Return CType(Me(Me.tableReverseRepoBondData.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            ' Returns True when the cell holds DBNull, which is exactly the case where the
            ' UnitFaceValue getter would throw.
            Return Me.IsNull(Me.tableReverseRepoBondData.UnitFaceValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            ' Writing DBNull is how the cell is made null. Like any assignment, it raises the
            ' table's RowChanging and RowChanged events.
            Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssendFreezeUnitNull() As Boolean
            ' Returns True for a DBNull sendFreezeUnit cell, which the sendFreezeUnit getter
            ' cannot return.
            Return Me.IsNull(Me.tableReverseRepoBondData.sendFreezeUnitColumn)
        End Function
        
    End Class
    
End Class
End Namespace
