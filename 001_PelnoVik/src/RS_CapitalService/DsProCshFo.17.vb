' Defines typed DataTable classes nested in the DsProCshFo DataSet: one holds one row per
' qFundCode with a name, a currency, a qCPCode and four Decimal amounts, and the other holds one
' row per qFundCode with a Double percentage, a Decimal amount, a KeyInDate and a KeyInBy. Each
' table creates its columns once, keeps them in fields, and binds those fields again through
' InitVars after Clone or deserialization. The typed add methods fill ItemArray by position, so
' their parameter order must follow the column order. The overridden row hooks pass each base
' DataTable event on as a typed event. A shared schema method describes the table to XmlSerializer
' and adds the DataSet schema to the set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GenCashPoolFundComponentDataTable
            Inherits TypedTableBase(Of sp_GenCashPoolFundComponentRow)
            
            '''<summary>
            '''Occurs when a row has been deleted from the table.
            '''</summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashPoolFundComponentRowDeleted As sp_GenCashPoolFundComponentRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, normally from Newsp_GenCashPoolFundComponentRow, so the
            ''' caller sets the columns before the row is attached. Rows.Add then applies the
            ''' qFundCode key, so a duplicate or empty key is rejected here and the row is not
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call. The parameters go into ItemArray by position,
            ''' so they must match the column order set up in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashPoolFundComponentRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qCurrency As String, ByVal qCPCode As String, ByVal GLBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal MarketValueSC As Decimal) As sp_GenCashPoolFundComponentRow
                ' NewRow goes through NewRowFromBuilder, which is why the result can be cast to
                ' the typed row.
                Dim rowsp_GenCashPoolFundComponentRow As sp_GenCashPoolFundComponentRow = CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
                ' Positional array: element 0 goes to qFundCode, element 4 to GLBankBalance, and
                ' so on. If the arguments are reordered, values land in the wrong columns, or a
                ' conversion to Decimal fails when a text value reaches a Decimal column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qCurrency, qCPCode, GLBankBalance, Inflow, Outflow, MarketValueSC}
                ' The row is still detached at this point, so the ReadOnly columns can still take
                ' their first values. ReadOnly only blocks later edits to an attached row.
                rowsp_GenCashPoolFundComponentRow.ItemArray = columnValuesArray
                ' Adding the row checks the constraints. A Nothing qFundCode, a duplicate code, or
                ' a code longer than 15 characters raises an exception, and the caller gets no
                ' row.
                Me.Rows.Add(rowsp_GenCashPoolFundComponentRow)
                Return rowsp_GenCashPoolFundComponentRow
            End Function
            
            ''' <summary>
            ''' Looks up by the primary key that InitClass sets on qFundCode. The result is Nothing
            ''' when no row has that code, so callers must check before they use it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As sp_GenCashPoolFundComponentRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),sp_GenCashPoolFundComponentRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a fresh instance from CreateInstance, but the
            ''' new table's column fields start empty. InitVars then points them at the copied
            ''' columns. Without that step the typed column properties and row accessors of the
            ''' clone would use Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GenCashPoolFundComponentDataTable = CType(MyBase.Clone,sp_GenCashPoolFundComponentDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and other copies use this override, so the copy has this typed class
            ''' and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GenCashPoolFundComponentDataTable()
            End Function
            
            ''' <summary>
            ''' Finds the columns again by name after the column collection has been filled from
            ''' outside InitClass, as in Clone or deserialization. A name that is not present leaves
            ''' its field as Nothing, so these strings must match the names used in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqCurrency = MyBase.Columns("qCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in the fixed order that the positional ItemArray in the add
            ''' method depends on: four String columns, then four Decimal columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqCurrency = New DataColumn("qCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrency)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                ' The final True makes this unique constraint the table's primary key, which is
                ' the key Rows.Find in FindByqFundCode searches.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                ' qFundCode must be present and unique, with at most 15 characters. Every other
                ' column may be DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                Me.columnqFundCode.MaxLength = 15
                ' All columns except qFundCode are ReadOnly. Their values can be set while a row
                ' is detached, but cannot be edited once the row is in the table.
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnqCurrency.ReadOnly = true
                Me.columnqCurrency.MaxLength = 3
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
                Me.columnMarketValueSC.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that already has the table's schema. It does not join
            ''' the table until it is passed to Addsp_GenCashPoolFundComponentRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashPoolFundComponentRow() As sp_GenCashPoolFundComponentRow
                Return CType(Me.NewRow,sp_GenCashPoolFundComponentRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a new row object, so every row in this table
            ''' is a sp_GenCashPoolFundComponentRow and the casts elsewhere succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenCashPoolFundComponentRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to expect, consistent with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenCashPoolFundComponentRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first, so the untyped RowChanged subscribers are notified before
            ''' the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which avoids building
                ' event arguments for no listener.
                If (Not (Me.sp_GenCashPoolFundComponentRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanged(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, before a change. An exception thrown by a typed
            ''' handler here comes out of the row operation that caused it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowChanging(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Passes the base RowDeleted notification on as the typed Deleted event, with the row
            ''' cast to its typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleted(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Passes the pre-delete notification on as the typed Deleting event, after the base
            ''' handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashPoolFundComponentRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashPoolFundComponentRowDeleting(Me, New sp_GenCashPoolFundComponentRowChangeEvent(CType(e.Row,sp_GenCashPoolFundComponentRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete,
            ''' which marks it for deletion until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashPoolFundComponentRow(ByVal row As sp_GenCashPoolFundComponentRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSerializer uses for this table. The type is a
            ''' sequence of any elements followed by two fixed attributes. The DataSet's schema is
            ''' added to the schema set, unless an identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProCshFo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace. A
                ' MaxOccurs of Decimal.MaxValue means unbounded.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' Its MaxOccurs is left at the default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' A fixed namespace attribute carries the DataSet's namespace.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed tableTypeName attribute names the typed table class the schema stands
                ' for.
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashPoolFundComponentDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that is either found already in the set or added to it at the
                ' end.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Several schemas can share a target namespace, so each one is compared byte for
                ' byte with this DataSet's schema, and the method returns early on the first exact
                ' match.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Goes through only the schemas registered under the same target
                        ' namespace.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check first rules out most candidates cheaply. For example,
                            ' lengths of 4800 and 4795 are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first byte that
                                ' differs or at the end of s1. The loop body is empty because the
                                ' condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already holds this schema and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both memory streams on every path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or no existing one is identical,
                ' so the DataSet schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshBufferSettingCalsavoDataTable
            Inherits TypedTableBase(Of FoCshBufferSettingCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name and builds the columns between BeginInit and EndInit, so the
            ''' column and constraint setup completes as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCshBufferSettingCalsavo"
                ' BeginInit and EndInit bracket InitClass, and the setup is completed when EndInit
                ' runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. The table must belong to a DataSet,
            ''' because table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two cultures with the same name count
                ' as equal and are not copied.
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
            
            ''' <summary>
            ''' Deserialization constructor. The base class restores the columns from the serialized
            ''' data, and InitVars then binds the column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BufferPercentageColumn() As DataColumn
                Get
                    Return Me.columnBufferPercentage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BufferAbsoluteColumn() As DataColumn
                Get
                    Return Me.columnBufferAbsolute
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is simply the
            ''' number of rows, including rows marked deleted but not yet removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position and casts the result to the typed row. An index outside 0
            ''' to Count minus 1 raises the collection's out-of-range exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshBufferSettingCalsavoRow
                Get
                    Return CType(Me.Rows(index),FoCshBufferSettingCalsavoRow)
                End Get
            End Property
            
            '''<summary>
            '''Occurs before a FoCshBufferSettingCalsavoRow row is being changed in the table.
            '''</summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowChanging As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            '''<summary>
            '''Occurs after a FoCshBufferSettingCalsavoRow row has been changed in the table.
            '''</summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowChanged As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            '''<summary>
            '''Occurs before a FoCshBufferSettingCalsavoRow row is being deleted from the table.
            '''</summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowDeleting As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            '''<summary>
            '''Occurs after a FoCshBufferSettingCalsavoRow row has been deleted from the table.
            '''</summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshBufferSettingCalsavoRowDeleted As FoCshBufferSettingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that the caller built and filled. The table's constraints are checked
            ''' when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a settings row. The five values are positional, so their order
            ''' must match the column order of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCshBufferSettingCalsavoRow(ByVal qFundCode As String, ByVal BufferPercentage As Double, ByVal BufferAbsolute As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshBufferSettingCalsavoRow
                Dim rowFoCshBufferSettingCalsavoRow As FoCshBufferSettingCalsavoRow = CType(Me.NewRow,FoCshBufferSettingCalsavoRow)
                ' The order here is qFundCode, BufferPercentage (Double), BufferAbsolute
                ' (Decimal), KeyInDate, KeyInBy. Swapping the two numeric arguments would put each
                ' value in the other's column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, BufferPercentage, BufferAbsolute, KeyInDate, KeyInBy}
                rowFoCshBufferSettingCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoCshBufferSettingCalsavoRow)
                Return rowFoCshBufferSettingCalsavoRow
            End Function
            
            ''' <summary>
            ''' Searches the table's primary key with qFundCode as the only key value, and returns
            ''' Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As FoCshBufferSettingCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),FoCshBufferSettingCalsavoRow)
            End Function
            
            ''' <summary>
            ''' As with the other table, the clone's column fields must be bound again to the copied
            ''' columns before the clone is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FoCshBufferSettingCalsavoDataTable = CType(MyBase.Clone,FoCshBufferSettingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies of this typed class for Clone and similar
            ''' operations.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoCshBufferSettingCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the five column fields by name. A name missing from the collection leaves that
            ''' field as Nothing, so the names must match the columns the table was built with.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBufferPercentage = MyBase.Columns("BufferPercentage")
                Me.columnBufferAbsolute = MyBase.Columns("BufferAbsolute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
