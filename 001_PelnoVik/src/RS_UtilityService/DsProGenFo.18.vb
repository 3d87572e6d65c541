' Defines two typed DataTable classes nested in the DsProGenFo DataSet: one for
' SELDALIX_SyncAmlataggingToFundGrpAssign, which declares no columns, and one for
' TmpFENNODEX_AIMS_TradeImport, which keeps DataColumn fields for its trade import values and
' exposes them through read-only column properties. Each table overrides NewRowFromBuilder and
' GetRowType so rows made by the base NewRow are its own typed row class. Its row change hooks
' re-raise the base notifications as typed events that carry that row. The public constructors run
' InitClass between BeginInit and EndInit, while the serialization constructor (and, for the first
' table, Clone) calls InitVars instead. GetTypedTableSchema builds the XML schema type for the
' first table and adds the dataset schema to the caller's schema set unless a matching one is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        ''' <summary>
        ''' XmlSchemaProvider sends XML serialization to GetTypedTableSchema rather than letting it
        ''' infer a schema, and Serializable allows the SerializationInfo constructor below to
        ''' rebuild the table.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
            Inherits TypedTableBase(Of SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            
            ''' <summary>
            ''' Standard construction path: name the table first, then build its structure inside an
            ''' initialization bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass runs, so the table already carries this name
                ' while its structure is being set up.
                Me.TableName = "SELDALIX_SyncAmlataggingToFundGrpAssign"
                ' BeginInit and EndInit bracket InitClass so that any setup done there is applied
                ' as one initialization rather than piece by piece.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed wrapper that takes its settings from an existing table, such as one
            ''' met while a dataset is being read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where they differ from the owning DataSet, so matching
                ' ones keep following the DataSet; table.DataSet must not be Nothing, or these
                ' comparisons throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name: a table and DataSet both on en-US skip the copy,
                ' while a table on fr-FR inside an en-US DataSet gets fr-FR set here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default to compare against, so
                ' they are copied every time.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the table's data and schema from
            ''' the serialization stream.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' InitVars runs only after the base restore, because only then does the restored
                ' table exist to bind fields to.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids; the value is just
            ''' Rows.Count, so deleted-but-unaccepted rows are still counted.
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
            ''' Zero-based index into Rows; an out-of-range index fails inside Rows, and the cast
            ''' holds because NewRowFromBuilder makes every row of this table a typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the On... overrides below, after the base
            ''' DataTable events for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and made by this table, for example by
            ''' NewSELDALIX_SyncAmlataggingToFundGrpAssignRow; adding it fires Changing and Changed
            ''' with action Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it from an empty value array and attaches it at once, so
            ''' callers get a row that is already in Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Dim rowSELDALIX_SyncAmlataggingToFundGrpAssignRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow = CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                ' New Object(-1) {} is a zero-length array, so assigning it to ItemArray sets no
                ' column values and every column keeps its default.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowSELDALIX_SyncAmlataggingToFundGrpAssignRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSELDALIX_SyncAmlataggingToFundGrpAssignRow)
                Return rowSELDALIX_SyncAmlataggingToFundGrpAssignRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure, not rows, and builds the copy through
            ''' CreateInstance, which is why the cast to this type succeeds; InitVars then runs on
            ''' the copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable = CType(MyBase.Clone,SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class whenever it needs a fresh table of the same type, as in
            ''' Clone; returning the base type here would break the cast in Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization; the body is empty because this table
            ''' keeps no column fields to rebind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called only from the public constructor, inside BeginInit and EndInit; it adds no
            ''' columns, so a table built this way starts with none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it is not in Rows until passed to
            ''' AddSELDALIX_SyncAmlataggingToFundGrpAssignRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Return CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row this table creates, including those made
            ''' while loading, is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SELDALIX_SyncAmlataggingToFundGrpAssignRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds typed arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain DataTable.RowChanged subscribers see the
            ''' change before typed subscribers do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is checked so the typed event arguments are only
                ' allocated when someone is listening.
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notice sent before a change is committed; e.Action tells
            ''' handlers whether it is an add, change or other action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted; handlers get the typed row with action
            ''' Delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is marked deleted, while its current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it deleted, so no
            ''' pending deletion remains for a later update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared schema provider named by XmlSchemaProvider; it returns a complex type for
            ''' this table and makes sure xs holds the dataset schema the type refers to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenFo is built only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' First wildcard: any number of elements from the XML Schema namespace, zero or
                ' more, with Decimal.MaxValue standing for unbounded and Lax validating only what
                ' a schema is known for.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' Second wildcard: at least one element from the DataSet diffgram namespace, which
                ' is where the table's row data goes.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                ' The fixed namespace and tableTypeName attributes let a reader match the
                ' serialized XML back to this dataset namespace and this table class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_SyncAmlataggingToFundGrpAssignDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that xs must contain for the returned type to be usable.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds a schema for the same target
                ' namespace; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and compared against each
                        ' candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is cut back to zero before each candidate so bytes from an
                            ' earlier, longer schema do not stay in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths are skipped without reading them;
                            ' for example 4,096 bytes against 4,100 goes straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first unequal pair or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding another schema for the same namespace.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early,
                        ' finds no match or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none of the candidates
                ' matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
            Inherits TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
            
            ''' <summary>
            ''' Each column field is read by the matching column property below, which returns
            ''' whatever DataColumn the field holds, or Nothing if it was never set.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnStockCode As DataColumn
            
            Private columnBuySellFlag As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnQuantity As DataColumn
            
            Private columnTotalAmount As DataColumn
            
            Private columnTotalAccInt As DataColumn
            
            Private columnBrokerage As DataColumn
            
            Private columnBroker As DataColumn
            
            Private columnTrustee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnGstSst As DataColumn
            
            Private columnForTax As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnTranNo As DataColumn
            
            Private columnCancelFlag As DataColumn
            
            Private columnCouponRate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnMkt As DataColumn
            
            Private columnExchangeRate As DataColumn
            
            Private columnCrossTrade As DataColumn
            
            Private columnFileName As DataColumn
            
            Private columnFileType As DataColumn
            
            Private columnProcessFlag As DataColumn
            
            Private columnImportDate As DataColumn
            
            Private columnErrorMsg As DataColumn
            
            ''' <summary>
            ''' Same construction path as the first table: set the name, then run InitClass inside
            ''' BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so the table already carries this name
                ' during its setup.
                Me.TableName = "TmpFENNODEX_AIMS_TradeImport"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, taking case sensitivity, locale and
            ''' namespace only where they differ from the owning DataSet; table.DataSet must not be
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' As in the first table, cultures are compared by name, so en-US on both sides
                ' leaves Locale alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores data and schema, then InitVars
            ''' runs against the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties return the stored DataColumn objects, so callers can index rows or
            ''' build expressions by column object instead of a name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCodeColumn() As DataColumn
                Get
                    Return Me.columnStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuySellFlagColumn() As DataColumn
                Get
                    Return Me.columnBuySellFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAmountColumn() As DataColumn
                Get
                    Return Me.columnTotalAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAccIntColumn() As DataColumn
                Get
                    Return Me.columnTotalAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageColumn() As DataColumn
                Get
                    Return Me.columnBrokerage
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events follow the same pattern as the other table. They are raised after
            ''' the base row events, with the row cast to TmpFENNODEX_AIMS_TradeImportRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowChanging As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            ''' <summary>
            ''' Changed follows Changing: Changing is raised before new values are committed and
            ''' Changed after, each after the base DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowChanged As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowDeleting As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            ''' <summary>
            ''' Deleted follows Deleting in the same way, and handlers receive the row cast to
            ''' TmpFENNODEX_AIMS_TradeImportRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowDeleted As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
