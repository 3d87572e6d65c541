' Defines two strongly typed tables nested in the dsCALSAVOAccounting DataSet, so rows are
' returned as their own row types instead of plain DataRow. GetFundBizDateBankBalanceDataTable
' creates one read-only Decimal column, BankBalance, and keeps it in a field that is re-bound by
' name whenever the table is cloned or deserialized. Base DataTable row notifications pass through
' overridden OnRow handlers, which re-raise them as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet schema to the
' caller's set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFundBizDateBankBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetFundBizDateBankBalanceRow)
        
        ''' <summary>
        ''' Builds an empty, named table whose columns come from InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetFundBizDateBankBalance"
            ' BeginInit and EndInit wrap InitClass so the column definition is applied as one
            ' initialization batch, after TableName has been set.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table, but no columns or rows; the
        ''' source table must belong to a DataSet because its DataSet's settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value, so a table
            ' that merely followed its DataSet is not given its own override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two "en-US" locales count as equal and
            ' nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' points columnBankBalance at the restored column; without it the field stays Nothing and
        ''' BankBalanceColumn returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankBalanceColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitClass on construction, or by InitVars after Clone
                ' or deserialization.
                Return Me.columnBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetFundBizDateBankBalanceRow
            Get
                ' The index is zero-based and is passed straight to Rows; the cast holds because
                ' NewRowFromBuilder creates every row of this table as
                ' GetFundBizDateBankBalanceRow.
                Return CType(Me.Rows(index),GetFundBizDateBankBalanceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the matching OnRow overrides below, after the base
        ''' DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowChanging As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowChanged As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowDeleting As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowDeleted As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            ' The row must be detached and created by this table through
            ' NewGetFundBizDateBankBalanceRow; Rows.Add rejects a row that already belongs to a
            ' table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGetFundBizDateBankBalanceRow(ByVal BankBalance As Decimal) As GetFundBizDateBankBalanceRow
            ' Values are written while the row is still detached, which is the only point where
            ' the ReadOnly BankBalance column accepts a value.
            Dim rowGetFundBizDateBankBalanceRow As GetFundBizDateBankBalanceRow = CType(Me.NewRow,GetFundBizDateBankBalanceRow)
            ' ItemArray follows column order, so this one-element array fills BankBalance.
            Dim columnValuesArray() As Object = New Object() {BankBalance}
            rowGetFundBizDateBankBalanceRow.ItemArray = columnValuesArray
            ' Adding the row fires the Changing and Changed notifications, so typed handlers see
            ' the new row at this point.
            Me.Rows.Add(rowGetFundBizDateBankBalanceRow)
            Return rowGetFundBizDateBankBalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema, then
            ' InitVars binds the clone's field, by name, to the column the clone actually holds.
            Dim cln As GetFundBizDateBankBalanceDataTable = CType(MyBase.Clone,GetFundBizDateBankBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class when it needs a fresh table of this type, as in Clone; the
            ' result already has its column from InitClass.
            Return New GetFundBizDateBankBalanceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Finds the column by the name "BankBalance"; if the table holds no such column, the
            ' lookup yields Nothing and so does BankBalanceColumn.
            Me.columnBankBalance = MyBase.Columns("BankBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Decimal type with no expression; Element mapping writes the value as a child element
            ' when the table is serialized to XML.
            Me.columnBankBalance = New Global.System.Data.DataColumn("BankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankBalance)
            ' Read-only means BankBalance cannot change once the row is attached, so its value
            ' must be supplied before Rows.Add, as AddGetFundBizDateBankBalanceRow does.
            Me.columnBankBalance.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGetFundBizDateBankBalanceRow() As GetFundBizDateBankBalanceRow
            ' The row is created detached; it joins the table only when passed to
            ' AddGetFundBizDateBankBalanceRow.
            Return CType(Me.NewRow,GetFundBizDateBankBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is why every row of the table can be cast to the
            ' typed row class.
            Return New GetFundBizDateBankBalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(GetFundBizDateBankBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The event's backing delegate is checked so that no event argument is created when no
            ' typed handler is attached; the same pattern is used in the three handlers below.
            If (Not (Me.GetFundBizDateBankBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanged(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetFundBizDateBankBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanging(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleted(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleting(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            ' Removes the row outright instead of marking it Deleted, so no pending deletion
            ' remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet is created only to read its namespace and serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard allows any number of elements from the XML Schema namespace, zero
            ' to unbounded because MaxOccurs is Decimal.MaxValue, for an inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the DataSet diffgram namespace,
            ' which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the DataSet namespace and this table's type name so a
            ' reader can resolve the typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetFundBizDateBankBalanceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the schema set already holds schemas for the same target namespace, each is
            ' compared with the DataSet schema before a new one is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate schema is
                    ' compared against those bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first to keep bytes
                        ' from a longer earlier schema out of the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is checked first as a cheap filter; only writes of equal length
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because Write leaves their positions at the
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads pairs of bytes until a pair differs or s1 is used up; for
                            ' example, with two 500-byte writes whose pairs all match, s1 ends at
                            ' position 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 having reached its end counts as a match, so the type is returned
                            ' and the schema is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the early Return inside the
                    ' loop is taken.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched, so the DataSet schema
            ' is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spSELDALIXNonWrapNPRSCashTransferDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSELDALIXNonWrapNPRSCashTransferRow)
        
        ''' <summary>
        ''' Builds an empty table named spSELDALIXNonWrapNPRSCashTransfer, with its column set-up
        ''' wrapped in BeginInit and EndInit the same way as the table above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spSELDALIXNonWrapNPRSCashTransfer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
            ' The base constructor restores the table from serialized data, after which InitVars
            ' re-binds the cached column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSELDALIXNonWrapNPRSCashTransferRow
            Get
                ' The zero-based index goes straight to Rows, and each row is cast to
                ' spSELDALIXNonWrapNPRSCashTransferRow.
                Return CType(Me.Rows(index),spSELDALIXNonWrapNPRSCashTransferRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events carry the row as spSELDALIXNonWrapNPRSCashTransferRow instead of a
        ''' plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanging As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanged As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
