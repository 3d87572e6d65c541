' Defines two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The
' first holds a single read-only Decimal BankBalance column. It also provides typed row access,
' typed add, remove and clone helpers, and row-change events that re-raise the base DataTable
' notifications with the row already cast. It builds an XML schema type that registers the owning
' DataSet's schema in a schema set at most once. The second table follows the same construction
' pattern and currently exposes only its constructors, row count, indexer and two change events.
' Each table caches its column objects in fields, which InitClass or InitVars must set before the
' typed accessors can be used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFundBizDateBankBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetFundBizDateBankBalanceRow)
        
        ''' <summary>
        ''' Builds an empty table with its fixed name and BankBalance column. BeginInit and EndInit
        ''' bracket InitClass so that column setup is treated as one initialization step rather than
        ''' a series of separate schema changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetFundBizDateBankBalance"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without copying its rows. CaseSensitive, Locale
        ''' and Namespace are copied only when they differ from the owning DataSet's values, so
        ''' matching settings keep following the DataSet. The table passed in must belong to a
        ''' DataSet, because all three checks read table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, an en-US table in an en-US
            ' DataSet is left alone, while a de-DE table in that DataSet gets its own Locale.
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
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' points the cached column field at the restored BankBalance column, because InitClass is
        ''' not run on this path.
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
                Return Me.columnBankBalance
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property browsers; it reports the same value as Rows.Count.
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
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 fails in the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetFundBizDateBankBalanceRow
            Get
                Return CType(Me.Rows(index),GetFundBizDateBankBalanceRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' NewRow reaches NewRowFromBuilder, so the row is already of the typed class. Its single
        ''' value is set through ItemArray while the row is still detached, and only then is the row
        ''' added. This order matters because a read-only column accepts values on a detached row
        ''' but rejects changes once the row is in the table. For example, calling
        ''' AddGetFundBizDateBankBalanceRow(125.50D) returns a row whose BankBalance is 125.50, and
        ''' Count grows by one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGetFundBizDateBankBalanceRow(ByVal BankBalance As Decimal) As GetFundBizDateBankBalanceRow
            Dim rowGetFundBizDateBankBalanceRow As GetFundBizDateBankBalanceRow = CType(Me.NewRow,GetFundBizDateBankBalanceRow)
            Dim columnValuesArray() As Object = New Object() {BankBalance}
            rowGetFundBizDateBankBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetFundBizDateBankBalanceRow)
            Return rowGetFundBizDateBankBalanceRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars is
        ''' then needed so the clone's cached column field refers to its own BankBalance column
        ''' instead of the source table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetFundBizDateBankBalanceDataTable = CType(MyBase.Clone,GetFundBizDateBankBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh instance of the right table type, as
        ''' during Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetFundBizDateBankBalanceDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by the name "BankBalance". If the table has no column with that
        ''' name, the field is left as Nothing and BankBalanceColumn returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBankBalance = MyBase.Columns("BankBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Element mapping writes the value as a child element in XML output. ReadOnly makes
            ' the value fixed once its row belongs to the table.
            Me.columnBankBalance = New Global.System.Data.DataColumn("BankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankBalance)
            Me.columnBankBalance.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGetFundBizDateBankBalanceRow() As GetFundBizDateBankBalanceRow
            Return CType(Me.NewRow,GetFundBizDateBankBalanceRow)
        End Function
        
        ''' <summary>
        ''' This is the hook through which NewRow and NewGetFundBizDateBankBalanceRow obtain typed
        ''' rows. It must stay consistent with GetRowType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetFundBizDateBankBalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetFundBizDateBankBalanceRow)
        End Function
        
        ''' <summary>
        ''' Each of these four overrides runs the base handler first and then raises the matching
        ''' typed event. The typed event carries the same row, cast to the typed class, and the same
        ''' DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetFundBizDateBankBalanceRowChanged(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetFundBizDateBankBalanceRowChanging(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetFundBizDateBankBalanceRowDeleted(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetFundBizDateBankBalanceRowDeleting(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row from the table entirely, so it does not stay behind in the
        ''' Deleted state the way it would after row.Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table to XML serialization as a complex type. Its content is a sequence of
        ''' any elements in the XML Schema namespace, occurring zero or more times, followed by at
        ''' least one element in the DataSet diffgram namespace. Both are validated laxly. Two fixed
        ''' attributes record the DataSet namespace and this table's type name. As a side effect,
        ''' the DataSet's own schema is added to xs unless an equivalent schema is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "GetFundBizDateBankBalanceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when xs already holds some schema with the same target
            ' namespace. In that case, the DataSet schema is written once to s1, and each existing
            ' candidate is written to s2 for comparison.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate before the next one is
                        ' written. Candidates whose serialized length differs from s1 are skipped
                        ' without a byte comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step until one byte differs or s1 runs out.
                            ' The empty loop body is intended, since ReadByte itself advances both
                            ' positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The type is then
                            ' returned without adding the DataSet schema again, which keeps xs
                            ' from holding a duplicate schema for the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed whether the method returns early, finds no
                    ' match, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema shares the target namespace or no candidate matched,
            ' so the DataSet schema is registered before the type is returned.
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
        ''' Creates the table with its fixed name. InitClass runs between BeginInit and EndInit,
        ''' following the same pattern as the first table.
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
        
        ''' <summary>
        ''' Like the first table's copy constructor, this copies CaseSensitive, Locale and Namespace
        ''' only when they differ from the owning DataSet, and it expects the source table to have a
        ''' DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base class restores the serialized schema and rows, InitVars refreshes
        ''' whatever column fields this table caches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Fails in the Rows collection for an out-of-range index. It can also fail in the cast if
        ''' the row is not of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSELDALIXNonWrapNPRSCashTransferRow
            Get
                Return CType(Me.Rows(index),spSELDALIXNonWrapNPRSCashTransferRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with the typed row before a change is applied to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanging As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
        ''' <summary>
        ''' Raised with the typed row after a change has been applied to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanged As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
