' Defines a strongly typed DataSet whose InitClass creates sixteen typed tables and adds them to
' the base Tables collection, so each one can be reached through its own field and also by name or
' index. The per-table ShouldSerialize methods all return False, which keeps those table
' properties out of designer property persistence. GetTypedDataSetSchema gives XmlSerializer a
' wrapper type for the DataSet. It adds the DataSet's own schema to the caller's schema set only
' when no byte-identical copy is already registered under the same target namespace. The nested
' sp_EodBndValuationCheckingDataTable wraps the base DataTable's row creation, adding, removing
' and change notifications with typed rows and typed events. Its public constructor runs
' BeginInit, InitClass and EndInit in that order, while the clone and deserialization paths call
' InitVars instead.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the DataSet is written as XML, so
            ' renaming it changes the shape of any XML already saved.
            Me.DataSetName = "DsProBndBo"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/DsProBndBo.xsd"
            ' With EnforceConstraints on, a constraint violation raises an exception when rows
            ' change or data loads, rather than being allowed silently.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization carry the full schema along with the data, so the
            ' receiving side can rebuild every table from the stream itself.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is constructed and then added to MyBase.Tables, and the order of the adds
            ' sets the collection order: Tables(0) is sp_EodBndValuationChecking and Tables(15) is
            ' spUpdInvTypeCalc, so inserting a new table in the middle shifts the indexes of the
            ' tables that follow it.
            Me.tablesp_EodBndValuationChecking = New sp_EodBndValuationCheckingDataTable()
            MyBase.Tables.Add(Me.tablesp_EodBndValuationChecking)
            Me.tablepGenerateShadowPortfolio = New pGenerateShadowPortfolioDataTable()
            MyBase.Tables.Add(Me.tablepGenerateShadowPortfolio)
            Me.tableReverseRepoBondData = New ReverseRepoBondDataDataTable()
            MyBase.Tables.Add(Me.tableReverseRepoBondData)
            Me.tableReverseRepoRDListingData = New ReverseRepoRDListingDataDataTable()
            MyBase.Tables.Add(Me.tableReverseRepoRDListingData)
            Me.tableReverseRepoREListingData = New ReverseRepoREListingDataDataTable()
            MyBase.Tables.Add(Me.tableReverseRepoREListingData)
            Me.tablesp_RPTMSTTRNDetails = New sp_RPTMSTTRNDetailsDataTable()
            MyBase.Tables.Add(Me.tablesp_RPTMSTTRNDetails)
            Me.tablesp_GetBndMstFundView = New sp_GetBndMstFundViewDataTable()
            MyBase.Tables.Add(Me.tablesp_GetBndMstFundView)
            Me.tablesp_GetBndMstStockView = New sp_GetBndMstStockViewDataTable()
            MyBase.Tables.Add(Me.tablesp_GetBndMstStockView)
            Me.tablesp_ECLUpdateMstSPPI = New sp_ECLUpdateMstSPPIDataTable()
            MyBase.Tables.Add(Me.tablesp_ECLUpdateMstSPPI)
            Me.tablesp_PSECL_UpdateMst = New sp_PSECL_UpdateMstDataTable()
            MyBase.Tables.Add(Me.tablesp_PSECL_UpdateMst)
            Me.tableBoAAASPPIHst = New BoAAASPPIHstDataTable()
            MyBase.Tables.Add(Me.tableBoAAASPPIHst)
            Me.tableECLDiminutionReport = New ECLDiminutionReportDataTable()
            MyBase.Tables.Add(Me.tableECLDiminutionReport)
            Me.tableSPPIPassFailReport = New SPPIPassFailReportDataTable()
            MyBase.Tables.Add(Me.tableSPPIPassFailReport)
            Me.tableLorvoVexDiminutionPriceHst = New LorvoVexDiminutionPriceHstDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexDiminutionPriceHst)
            Me.tablesp_RAMEclGenerate = New sp_RAMEclGenerateDataTable()
            MyBase.Tables.Add(Me.tablesp_RAMEclGenerate)
            Me.tablespUpdInvTypeCalc = New spUpdInvTypeCalcDataTable()
            MyBase.Tables.Add(Me.tablespUpdInvTypeCalc)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_EodBndValuationChecking() As Boolean
            ' Returning False tells component serialization not to persist this table property,
            ' because the table is rebuilt by InitClass anyway. Every sibling method below follows
            ' the same rule for its own table.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepGenerateShadowPortfolio() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeReverseRepoBondData() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeReverseRepoRDListingData() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeReverseRepoREListingData() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RPTMSTTRNDetails() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetBndMstFundView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetBndMstStockView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ECLUpdateMstSPPI() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_PSECL_UpdateMst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAASPPIHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeECLDiminutionReport() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSPPIPassFailReport() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexDiminutionPriceHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RAMEclGenerate() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespUpdInvTypeCalc() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only a Remove action is handled. InitVars then refreshes the typed table fields from
            ' the current Tables collection so that none of them keeps pointing at a removed
            ' table. Add and Refresh actions leave the fields as they are.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built only so its Namespace and serializable schema can be read.
            ' No data from it is used.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The XmlSchemaAny wildcard lets any element in the DataSet's namespace appear inside
            ' the returned type, while the actual structure comes from the schema that is placed
            ' in xs.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema for this
            ' target namespace. Otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once, and each existing candidate schema
                    ' is then written to s2 in turn for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write means bytes left over from a longer
                        ' earlier candidate can never take part in the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length acts as a cheap filter: a 1200-byte schema is never
                        ' byte-scanned against a 1180-byte candidate, which is skipped at once.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because the writes left their positions at
                            ' the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances through both streams together and stops either at
                            ' the end of s1 or when a pair of bytes read from the two streams
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has consumed all of s1, the candidate is treated as
                            ' the same schema, and the wrapper type is returned without adding a
                            ' second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path out, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace was absent or when no candidate matched.
            ' The schema is then added, and the wrapper type returned is the same in both cases.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable,  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodBndValuationCheckingDataTable
            Inherits System.Data.TypedTableBase(Of sp_EodBndValuationCheckingRow)
            
            ''' <summary>
            ''' Represents one typed table. Its rows are sp_EodBndValuationCheckingRow instances,
            ''' because NewRowFromBuilder creates that type for every row the base class builds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs, and BeginInit and EndInit bracket the
                ' setup so the base table defers its initialization work until the setup is
                ' complete.
                Me.TableName = "sp_EodBndValuationChecking"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Settings that are merely inherited from the
                ' DataSet stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, a table and DataSet
                ' that both show "en-US" compare equal, so the Locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from anything.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' Used when deserializing: the base constructor restores the table from info, and
                ' InitVars then rebinds any typed fields to the restored table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count always equals Rows.Count, which includes rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodBndValuationCheckingRow
                Get
                    ' The cast always succeeds for rows this table created. An index outside 0 to
                    ' Count-1 throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_EodBndValuationCheckingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of the four typed events is raised by the matching On override below, after the
            ''' base DataTable event has fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodBndValuationCheckingRowChanging As sp_EodBndValuationCheckingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodBndValuationCheckingRowChanged As sp_EodBndValuationCheckingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodBndValuationCheckingRowDeleting As sp_EodBndValuationCheckingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodBndValuationCheckingRowDeleted As sp_EodBndValuationCheckingRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodBndValuationCheckingRow(ByVal row As sp_EodBndValuationCheckingRow)
                ' The row must be a detached row created by this table, for example through
                ' Newsp_EodBndValuationCheckingRow. A row that belongs to another table is
                ' rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodBndValuationCheckingRow() As sp_EodBndValuationCheckingRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowsp_EodBndValuationCheckingRow As sp_EodBndValuationCheckingRow = CType(Me.NewRow,sp_EodBndValuationCheckingRow)
                ' A zero-length array supplies no values, so the row keeps the defaults NewRow
                ' gave it before it is added and returned.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_EodBndValuationCheckingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodBndValuationCheckingRow)
                Return rowsp_EodBndValuationCheckingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies structure but not rows, and builds the copy through
                ' CreateInstance, which makes the cast safe. InitVars then binds the copy's own
                ' fields.
                Dim cln As sp_EodBndValuationCheckingDataTable = CType(MyBase.Clone,sp_EodBndValuationCheckingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls CreateInstance whenever it needs a new table of the same
                ' type, for example during Clone.
                Return New sp_EodBndValuationCheckingDataTable()
            End Function
            
            ''' <summary>
            ''' Clone and the deserialization constructor call InitVars to rebind column fields.
            ''' InitClass below adds no columns, so there is nothing here to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodBndValuationCheckingRow() As sp_EodBndValuationCheckingRow
                ' The row comes back detached. It joins the table only after it is passed to
                ' Addsp_EodBndValuationCheckingRow or Rows.Add.
                Return CType(Me.NewRow,sp_EodBndValuationCheckingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow calls this, which is why every row in the table is of the typed
                ' row class.
                Return New sp_EodBndValuationCheckingRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds arrays of rows.
                Return GetType(sp_EodBndValuationCheckingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain DataTable RowChanged subscribers are
                ' notified before typed subscribers. The typed event carries the same row and
                ' action.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_EodBndValuationCheckingRowChanged(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The changing notification follows the same order: base subscribers first, then
                ' the typed event with the cast row and action.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_EodBndValuationCheckingRowChanging(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time the Deleted event fires, the row is in the Deleted state, so
                ' handlers can read its original values but not its current ones.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_EodBndValuationCheckingRowDeleted(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row's state changes, so handlers still see the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_EodBndValuationCheckingRowDeleting(Me, New sp_EodBndValuationCheckingRowChangeEvent(CType(e.Row,sp_EodBndValuationCheckingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodBndValuationCheckingRow(ByVal row As sp_EodBndValuationCheckingRow)
                ' Rows.Remove takes the row out of the collection at once and leaves no Deleted
                ' row behind. This differs from calling Delete on the row, which keeps the row
                ' until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
