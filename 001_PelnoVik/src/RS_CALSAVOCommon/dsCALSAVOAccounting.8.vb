' Typed DataSet code that finishes the row plumbing for LorvoVexFeeAccrualTrnHstDataTable and
' defines spWrapAccountForceSellingDataTable, a four-column table keyed on qFundCode. Each table
' overrides the DataTable row hooks so that every stored row is its typed row class, and forwards
' the base change and delete notifications as typed events. GetTypedTableSchema is the XML schema
' provider; it describes a table as inline schema plus diffgram content and registers the dataset
' schema in the caller's set without adding a byte-identical copy. A new table builds its columns
' in InitClass. Deserialized or cloned tables only rebind the cached column fields through
' InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOCommon
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
            
            ''' <summary>
            ''' Returns a detached row that has not yet been added to Rows. The cast holds because
            ''' NewRowFromBuilder below creates every row as the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTrnHstRow() As LorvoVexFeeAccrualTrnHstRow
                Return CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it materializes a row, whether through NewRow
            ''' or while loading, so all rows in this table are the typed class and the casts in the
            ''' event overrides cannot fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New LorvoVexFeeAccrualTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so the arrays it allocates for rows
            ''' use the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexFeeAccrualTrnHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers attached to the untyped RowChanged event
                ' are notified before typed subscribers.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanged(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed. An exception thrown by a handler
                ' propagates out of the change that triggered it.
                RaiseEvent LorvoVexFeeAccrualTrnHstRowChanging(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' values get a DeletedRowInaccessibleException.
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleted(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised while the row still holds its values, so this is the place to inspect a
                ' row that is about to be deleted.
                RaiseEvent LorvoVexFeeAccrualTrnHstRowDeleting(Me, New LorvoVexFeeAccrualTrnHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTrnHstRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
                ' Rows.Remove detaches the row at once. Unlike row.Delete, it leaves no Deleted
                ' row behind for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard elements only when a schema for them is known.
                ' MinOccurs 0 with an unbounded MaxOccurs allows the inline schema to be absent or
                ' repeated.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 requires the diffgram element to be present.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a document may only carry this exact namespace in the
                ' attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A match on target namespace alone is not enough. The loop below compares
                ' serialized bytes so that a different schema sharing the namespace is not taken
                ' for this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once. Each candidate schema is then
                        ' serialized into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared before each candidate so that bytes left from the
                            ' previous schema cannot affect the length or content comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and stop at the first differing
                                ' byte or at the end of s1. For example, with two 500-byte streams
                                ' that differ at byte 120, the loop stops with Position at 120,
                                ' not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass, with Position equal to Length, counts as
                                ' identical. In that case the schema is already registered and the
                                ' type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return path and on
                        ' the fall-through path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them is
                ' byte-identical. The dataset schema is then added alongside any differing schema
                ' with the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spWrapAccountForceSellingDataTable
            Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
            
            ''' <summary>
            ''' The column fields are cached here so the typed properties need no lookup by name.
            ''' InitClass sets them for new tables and InitVars sets them everywhere else.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnWrapFee As DataColumn
            
            Private columnSuccessFlag As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and constraints are set
                ' up as one initialization step.
                MyBase.New
                Me.TableName = "spWrapAccountForceSelling"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise this table keeps inheriting the value from
                ' whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two CultureInfo objects for the same
                ' culture count as equal.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data. Calling
                ' InitClass here would add duplicates, so InitVars only rebinds the cached fields
                ' by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeColumn() As DataColumn
                Get
                    Return Me.columnWrapFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuccessFlagColumn() As DataColumn
                Get
                    Return Me.columnSuccessFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes rows in the Deleted state, because the Rows collection keeps them
                    ' until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spWrapAccountForceSellingRow
                Get
                    ' An index outside 0 to Count - 1 throws. The cast cannot fail because every
                    ' row is created as the typed class.
                    Return CType(Me.Rows(index),spWrapAccountForceSellingRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowChanging As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowChanged As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowDeleting As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spWrapAccountForceSellingRowDeleted As spWrapAccountForceSellingRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
                ' The row must have been created by this table, for example with
                ' NewspWrapAccountForceSellingRow. Adding a row that belongs to another table
                ' throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspWrapAccountForceSellingRow(ByVal qFundCode As String, ByVal FundCurrency As String, ByVal WrapFee As Decimal, ByVal SuccessFlag As Integer) As spWrapAccountForceSellingRow
                Dim rowspWrapAccountForceSellingRow As spWrapAccountForceSellingRow = CType(Me.NewRow,spWrapAccountForceSellingRow)
                ' For example, ("F1", "USD", 1.25D, 1) fills qFundCode, FundCurrency, WrapFee and
                ' SuccessFlag in that order.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundCurrency, WrapFee, SuccessFlag}
                rowspWrapAccountForceSellingRow.ItemArray = columnValuesArray
                ' Adding the row enforces the constraints. A duplicate or null qFundCode throws
                ' here, and the row is not added.
                Me.Rows.Add(rowspWrapAccountForceSellingRow)
                Return rowspWrapAccountForceSellingRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As spWrapAccountForceSellingRow
                ' Rows.Find searches the primary key set by Constraint1 and returns Nothing when
                ' no row has this qFundCode.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),spWrapAccountForceSellingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance made by CreateInstance.
                ' InitVars then points the cached fields at the clone's own columns, not at this
                ' table's.
                Dim cln As spWrapAccountForceSellingDataTable = CType(MyBase.Clone,spWrapAccountForceSellingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy methods use this, so the objects they return are the
                ' typed table rather than a plain DataTable.
                Return New spWrapAccountForceSellingDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnWrapFee = MyBase.Columns("WrapFee")
                Me.columnSuccessFlag = MyBase.Columns("SuccessFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in this order, which defines the ItemArray positions used
                ' by AddspWrapAccountForceSellingRow.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFee)
                Me.columnSuccessFlag = New DataColumn("SuccessFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuccessFlag)
                ' The last argument, true, makes qFundCode the primary key, which FindByqFundCode
                ' depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' Assigning a string longer than 15 characters to qFundCode throws. Longer values
                ' cannot be stored.
                Me.columnqFundCode.MaxLength = 15
                ' FundCurrency is capped at three characters, so "USD" fits but "USDX" is
                ' rejected.
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspWrapAccountForceSellingRow() As spWrapAccountForceSellingRow
                ' The new row is detached and its values are unset until assigned. qFundCode must
                ' be set to a non-null value before the row is added.
                Return CType(Me.NewRow,spWrapAccountForceSellingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table materializes goes through here, which keeps the typed casts
                ' below valid.
                Return New spWrapAccountForceSellingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, matching what NewRowFromBuilder
                ' builds.
                Return GetType(spWrapAccountForceSellingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Base handlers run first, then typed subscribers receive the row already cast.
                RaiseEvent spWrapAccountForceSellingRowChanged(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is applied. A handler exception propagates out of the
                ' change that triggered it.
                RaiseEvent spWrapAccountForceSellingRowChanging(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row is already Deleted here, so its current values cannot be read.
                RaiseEvent spWrapAccountForceSellingRowDeleted(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The last point at which the row's values are still readable before it is marked
                ' Deleted.
                RaiseEvent spWrapAccountForceSellingRowDeleting(Me, New spWrapAccountForceSellingRowChangeEvent(CType(e.Row,spWrapAccountForceSellingRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespWrapAccountForceSellingRow(ByVal row As spWrapAccountForceSellingRow)
                ' The row is detached immediately, and no Deleted state is recorded for it.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
