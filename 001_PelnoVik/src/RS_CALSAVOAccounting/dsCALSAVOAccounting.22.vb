' Defines two strongly typed ADO.NET tables nested in the dsCALSAVOAccounting DataSet:
' GetFundBizDateBankBalanceDataTable, whose only column is a read-only Decimal BankBalance, and
' spSELDALIXNonWrapNPRSCashTransferDataTable, with constructors, row access and change events.
' Each table builds its columns in InitClass when constructed directly. When it is deserialized or
' cloned, InitVars instead re-reads the columns by name so the cached column fields point at the
' live columns. Rows are created through NewRowFromBuilder as the typed row class, which is what
' lets the indexer and event handlers cast them. GetTypedTableSchema describes the table for XML
' serialization and registers the parent DataSet schema only once per schema set.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFundBizDateBankBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetFundBizDateBankBalanceRow)
        
        ''' <summary>
        ''' The column is built inside BeginInit/EndInit, so the table's initialization is finished
        ''' only once InitClass has added BankBalance.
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
        ''' Copies settings from an existing table, but CaseSensitive, Locale and Namespace only
        ''' where they differ from that table's DataSet. Matching values are left unset, so they
        ''' keep following whichever DataSet this table joins. The source table must belong to a
        ''' DataSet, because table.DataSet is read without a null check.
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
        ''' The base constructor restores the columns from the serialized data and InitClass is not
        ''' run here. InitVars is therefore required, or columnBankBalance would stay Nothing and
        ''' BankBalanceColumn would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, which InitClass or InitVars must have set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankBalance
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) keeps the property out of property grids.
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
        ''' Casts the untyped row. An index outside 0 to Count-1 raises the Rows collection's
        ''' out-of-range exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetFundBizDateBankBalanceRow
            Get
                Return CType(Me.Rows(index),GetFundBizDateBankBalanceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that was usually obtained from NewGetFundBizDateBankBalanceRow. A row already
        ''' in a table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Example: passing 1250.75D creates a row
        ''' whose BankBalance is 1250.75 and raises Count by one. The value is placed through
        ''' ItemArray before Rows.Add, which matters because the column is marked ReadOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGetFundBizDateBankBalanceRow(ByVal BankBalance As Decimal) As GetFundBizDateBankBalanceRow
            Dim rowGetFundBizDateBankBalanceRow As GetFundBizDateBankBalanceRow = CType(Me.NewRow,GetFundBizDateBankBalanceRow)
            Dim columnValuesArray() As Object = New Object() {BankBalance}
            ' The array order must match the column order. With the single BankBalance column, the
            ' array holds exactly one value.
            rowGetFundBizDateBankBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetFundBizDateBankBalanceRow)
            Return rowGetFundBizDateBankBalanceRow
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars looks BankBalance up by name in the copy's own Columns
        ''' collection, so the copy's cached field refers to its own column rather than to nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetFundBizDateBankBalanceDataTable = CType(MyBase.Clone,GetFundBizDateBankBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same type, for
        ''' example during Clone, so the result is the typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetFundBizDateBankBalanceDataTable()
        End Function
        
        ''' <summary>
        ''' Column lookup is by name. If the table has no column called BankBalance, the field
        ''' becomes Nothing instead of throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBankBalance = MyBase.Columns("BankBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Nothing as the column namespace and MappingType.Element make the value serialize as
            ' a child element in XML. Setting ReadOnly after the add blocks later edits to rows
            ' already in the table.
            Me.columnBankBalance = New Global.System.Data.DataColumn("BankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankBalance)
            Me.columnBankBalance.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' The returned row is detached: it belongs to no Rows collection until
        ''' AddGetFundBizDateBankBalanceRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGetFundBizDateBankBalanceRow() As GetFundBizDateBankBalanceRow
            Return CType(Me.NewRow,GetFundBizDateBankBalanceRow)
        End Function
        
        ''' <summary>
        ''' The base table creates every row through this override, so every row in the table is the
        ''' typed row class and the casts in the indexer and event handlers succeed.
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
        ''' The base handler runs first. The typed event is raised only when at least one handler is
        ''' attached, which is what the non-Nothing check on the event's backing field tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetFundBizDateBankBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanged(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, with the same row and action as the base event,
        ''' wrapped in the typed argument class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetFundBizDateBankBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanging(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a deletion. At that point the row's current values may no longer be
        ''' readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleted(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleting(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
        ''' marks it for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Used through XmlSchemaProviderAttribute to describe the table for XML serialization. It
        ''' returns a complex type that accepts any XML Schema content followed by a diffgram, and
        ''' tags the type with the DataSet namespace and the table type name. It also makes sure the
        ''' DataSet's full schema is in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' Zero to unbounded elements from the XML Schema namespace, processed laxly, so an
            ' inline schema may be present or absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' At least one element from the diffgram namespace must follow, carrying the row data.
            ' MaxOccurs is left at its default.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes let a reader of the schema tell which DataSet namespace and which
            ' table type this complex type stands for.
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
            ' If xs already has schemas for the same target namespace, they are compared with the
            ' DataSet schema before adding, to avoid registering a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 only once. Each candidate schema is
                    ' written to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 on every pass keeps bytes from a previous, longer
                        ' candidate from corrupting the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams together until a byte differs or s1 is
                            ' exhausted. The loop body is empty because ReadByte moves both
                            ' positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already registered, so the type is returned without touching xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early from inside the
                    ' loop or falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace existed or none matched byte for byte, so
            ' the DataSet schema is added here.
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
        ''' Same construction pattern as the bank balance table: the name is set, then the columns
        ''' are built inside BeginInit/EndInit.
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
        ''' Copies CaseSensitive, Locale and Namespace only where they differ from the source
        ''' table's DataSet. The source table must belong to a DataSet.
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
        ''' Deserialization restores the columns, and InitVars re-binds any cached column fields to
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Row count of this table, hidden from property grids.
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
        ''' Typed access by position. Out-of-range indexes throw from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSELDALIXNonWrapNPRSCashTransferRow
            Get
                Return CType(Me.Rows(index),spSELDALIXNonWrapNPRSCashTransferRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row in this table changes, carrying the typed row and the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanging As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row in this table has changed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanged As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
