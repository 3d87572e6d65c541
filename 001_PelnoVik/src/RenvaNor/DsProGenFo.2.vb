' Extends a typed DataSet and defines a strongly typed table for instruction history rows. A set
' of ShouldSerialize functions turns off designer persistence for the dataset's table properties.
' A handler reacts when an entry is removed from a schema collection. A shared method builds the
' XML schema type for the dataset and compares it byte by byte with schemas already registered for
' its namespace before adding it. The nested table caches each DataColumn in a private field, and
' InitVars must run after the columns exist, after deserialization and after cloning, or the
' column properties return Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        ''' <summary>
        ''' A method named ShouldSerialize plus a property name is the pattern that component-model
        ''' and designer serializers look for. Returning False tells them not to persist the
        ''' ModelPortfolioOverview property, so it is left out of designer output. Each function
        ''' below applies the same rule to the property its name ends with.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeModelPortfolioOverview() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeModelPortfolioFundList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeModelPortfolioFundDetails() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The SELDALIX, FENNODEX and Tmp table properties are excluded in the same way. Returning
        ''' True from one of these would let serializers that honor the pattern persist that table
        ''' property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstClntPrd2() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFENNODEX_AIMS_CorpAction() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstJointAcct() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstClient2() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstClntFBank() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_TrnTrust() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstClient() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpFENNODEX_AIMS_TradeImport_Sec() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_SyncAmlataggingToFundGrpAssign() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpFENNODEX_AIMS_TradeImport() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_MstClient_GetSI() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_GetForceSellTransaction() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handles a collection-change notification. Only a Remove action calls InitVars, so cached
        ''' references are refreshed after an entry disappears. Add and Refresh actions pass through
        ''' without any effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies the schema used when this dataset type is serialized to XML. The returned
        ''' complex type is a sequence holding a single wildcard, and the full dataset schema is
        ''' registered in xs as a side effect. A new DsProGenFo is built on every call just to read
        ''' its Namespace and its serializable schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The xs:any wildcard, limited to ds.Namespace, lets the element content be any
            ' element from the dataset's namespace. The concrete table elements are then described
            ' by dsSchema rather than by this type.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds schemas under the same target
            ' namespace. Otherwise the code falls straight through to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written to s1 once, and every candidate schema is then written
                    ' to s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate. Truncating it first keeps bytes from
                        ' the previous candidate from being appended and counted in its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so outputs of different sizes skip the byte
                        ' scan. For example, a 5000-byte s1 and a 4980-byte candidate go straight
                        ' to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their ends, so they are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, and the loop stops at the
                            ' end of s1 or at the first pair that differ. For two 5000-byte
                            ' outputs that differ at index 9, both reads on that pass advance, and
                            ' the loop exits with Position at 10.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The existing schema is
                            ' kept, dsSchema is not added, and the wildcard type is returned.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the search returns
                    ' early or runs out of candidates.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace had no schema or when no candidate was taken as a
            ' match. xs.Add registers dsSchema alongside any other schemas in that namespace.
            xs.Add(dsSchema)
            ' The same wildcard type is returned on both the match path and the add path; only the
            ' side effect on xs differs.
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn of this table, so the typed Column properties avoid
            ''' a name lookup on every access. All of them are filled by InitVars and stay Nothing
            ''' until it runs.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqInstructionID As DataColumn
            
            Private columnqRepresentativeID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnUnit As DataColumn
            
            Private columnPriceType As DataColumn
            
            Private columnPriceMax As DataColumn
            
            Private columnPriceMin As DataColumn
            
            Private columnRemark As DataColumn
            
            Private columnExpiryDate As DataColumn
            
            Private columnEmail_Status As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnCreated_TimeStamp As DataColumn
            
            Private columnCreated_User As DataColumn
            
            Private columnCancelled_TimeStamp As DataColumn
            
            Private columnCancelled_User As DataColumn
            
            Private columnExecuted_TimeStamp As DataColumn
            
            Private columnExecuted_User As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. InitClass is wrapped in BeginInit
                ' and EndInit, so any work that DataTable postpones during initialization is
                ' completed at EndInit.
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table, but not its columns or rows.
                ' The table must belong to a DataSet, because each check reads table.DataSet; a
                ' standalone table throws NullReferenceException here.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet. Where they agree, this table is left to take the value
                ' from whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the serialized table, columns included. The
                ' private column fields are not part of that state, so InitVars rebinds them
                ' afterward.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Each Column property returns the field cached by InitVars. It therefore
                    ' reflects the column that was present when InitVars last ran, not a live
                    ' lookup.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As DataColumn
                Get
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceTypeColumn() As DataColumn
                Get
                    Return Me.columnPriceType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMaxColumn() As DataColumn
                Get
                    Return Me.columnPriceMax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMinColumn() As DataColumn
                Get
                    Return Me.columnPriceMin
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpiryDateColumn() As DataColumn
                Get
                    Return Me.columnExpiryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the live count of Rows, which includes rows marked Deleted until
                    ' their changes are accepted. Browsable(False) hides this property from
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnHstRow
                Get
                    ' Indexes Rows by position and casts the result to the typed row. An index
                    ' outside 0 to Count - 1 throws from the Rows collection, and a row of another
                    ' type fails the cast with InvalidCastException.
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnHstRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanging As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanged As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleting As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleted As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                ' Adds a row that is already built, normally one taken from this table's NewRow.
                ' Rows.Add throws ArgumentException if the row belongs to another table or is
                ' already in this one. Constraint checks, such as a duplicate key, run at this
                ' point.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOInstructionTrnHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qInstructionID As String,  _
                        ByVal qRepresentativeID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal Unit As Decimal,  _
                        ByVal PriceType As String,  _
                        ByVal PriceMax As Double,  _
                        ByVal PriceMin As Double,  _
                        ByVal Remark As String,  _
                        ByVal ExpiryDate As Date,  _
                        ByVal Email_Status As String,  _
                        ByVal Status As String,  _
                        ByVal Created_TimeStamp As Date,  _
                        ByVal Created_User As String,  _
                        ByVal Cancelled_TimeStamp As Date,  _
                        ByVal Cancelled_User As String,  _
                        ByVal Executed_TimeStamp As Date,  _
                        ByVal Executed_User As String) As FoDORDAVIOInstructionTrnHstRow
                ' NewRow creates a detached row with this table's schema. The cast relies on the
                ' table producing rows of the typed class.
                Dim rowFoDORDAVIOInstructionTrnHstRow As FoDORDAVIOInstructionTrnHstRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
                ' Values are placed by position, so the array order must match the column order
                ' exactly, from HistoryDate at index 0 to Executed_User at index 21. The Date,
                ' Decimal and Double parameters cannot carry DBNull. A caller passing Nothing for
                ' ExpiryDate stores Date.MinValue rather than an empty value.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qInstructionID, qRepresentativeID, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, PriceType, PriceMax, PriceMin, Remark, ExpiryDate, Email_Status, Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Assigning ItemArray sets all 22 columns in one step. A Nothing entry in the
                ' array counts as no value given, so that column keeps its default.
                rowFoDORDAVIOInstructionTrnHstRow.ItemArray = columnValuesArray
                ' The row is attached only here. Constraint violations such as a duplicate primary
                ' key surface as exceptions from this call, and the row is then not added.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnHstRow)
                Return rowFoDORDAVIOInstructionTrnHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnHstRow
                ' Find matches the one-element array against the table's primary key and returns
                ' Nothing when no row matches. It throws MissingPrimaryKeyException if the table
                ' has no primary key.
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance,
                ' so the result is already this typed class and the cast succeeds. No rows are
                ' copied.
                Dim cln As FoDORDAVIOInstructionTrnHstDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnHstDataTable)
                ' The clone's cached fields must point at its own columns. Without InitVars, its
                ' column properties would not refer to the clone's DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls CreateInstance whenever it needs an empty table of the same
                ' type, as Clone does. Returning the typed class keeps those copies typed.
                Return New FoDORDAVIOInstructionTrnHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup goes by column name through the DataColumnCollection indexer. That
                ' indexer returns Nothing rather than throwing when no column has the name, so a
                ' renamed column silently leaves its field and property Nothing. Repeated calls
                ' just overwrite all 22 fields with the current columns.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqInstructionID = MyBase.Columns("qInstructionID")
                Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPriceType = MyBase.Columns("PriceType")
                Me.columnPriceMax = MyBase.Columns("PriceMax")
                Me.columnPriceMin = MyBase.Columns("PriceMin")
                Me.columnRemark = MyBase.Columns("Remark")
                Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
                Me.columnEmail_Status = MyBase.Columns("Email_Status")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
                Me.columnCreated_User = MyBase.Columns("Created_User")
                Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
                Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
                Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
                Me.columnExecuted_User = MyBase.Columns("Executed_User")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
