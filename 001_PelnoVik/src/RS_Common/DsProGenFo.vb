' Declares a DataSet subclass, DsProGenFo, with a strongly typed nested table,
' FoDORDAVIOInstructionTrnHstDataTable, whose twenty-two columns hold dated instruction records.
' Each record carries codes, a unit amount, price limits, a status, and created, cancelled and
' executed timestamp and user fields. On the dataset side, the fifteen private ShouldSerialize
' methods all return False, SchemaChanged reacts only to removals, and the shared
' GetTypedDataSetSchema adds the dataset's XML schema to a schema set unless a matching one is
' already there. The table caches one DataColumn field per column, and its column properties
' return those fields. The serialization constructor and Clone both call InitVars, which repoints
' the fields by column name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_Common
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Each private ShouldSerialize method here follows the component-model naming convention:
        ''' designers and serializers that find a method named ShouldSerialize plus a property name
        ''' call it to decide whether that property's value should be persisted. All fifteen return
        ''' a constant False, so none of the named properties is ever reported as needing to be
        ''' written out, whatever it holds.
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
        ''' Collection-change handler that acts only when the change is a removal, and then calls
        ''' InitVars so the dataset rebuilds what it holds after an item leaves the collection. Add
        ''' and Refresh actions fall through without any work.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Shared schema provider that returns a complex type whose content is a single xs:any
        ''' wildcard, and makes sure the set xs holds the dataset's own schema. A fresh DsProGenFo
        ''' is constructed just to read its Namespace and serializable schema, so each call pays for
        ''' building a whole dataset. The same type object is returned whether or not the schema had
        ''' to be added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The wildcard admits any element from ds.Namespace, so the actual element structure
            ' comes from dsSchema in xs rather than from this type.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is only needed when xs already has schemas for this target namespace;
            ' otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema's serialized bytes once, while s2 is reused for
                ' each candidate schema already in the set.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Emptying s2 before each candidate keeps bytes from the previous,
                        ' possibly longer, schema from trailing into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, so a candidate with a
                        ' different byte length is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one ReadByte each per pass. Example:
                            ' two 500-byte writes whose 120th bytes differ stop the loop with
                            ' s1.Position at 120, short of 500, so the next candidate is tried; if
                            ' the scan instead reaches Position 500, the loop ends on its first
                            ' condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match: the schema counts as
                            ' already registered and the type is returned at once, leaving xs
                            ' unchanged, while the Finally block still closes both streams on this
                            ' early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return, on a normal loop exit and on an
                    ' exception from either Write, so both memory streams are closed on every path
                    ' out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of its candidates matched,
            ' so dsSchema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Cached column references, one per column, returned by the Column properties below.
            ''' InitVars refills them by looking each column up by name. The XmlSchemaProvider
            ''' attribute on this class makes XmlSerializer obtain the table's schema from the
            ''' shared method it names.
            ''' </summary>
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqInstructionID As System.Data.DataColumn
            
            Private columnqRepresentativeID As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnUnit As System.Data.DataColumn
            
            Private columnPriceType As System.Data.DataColumn
            
            Private columnPriceMax As System.Data.DataColumn
            
            Private columnPriceMin As System.Data.DataColumn
            
            Private columnRemark As System.Data.DataColumn
            
            Private columnExpiryDate As System.Data.DataColumn
            
            Private columnEmail_Status As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnCreated_TimeStamp As System.Data.DataColumn
            
            Private columnCreated_User As System.Data.DataColumn
            
            Private columnCancelled_TimeStamp As System.Data.DataColumn
            
            Private columnCancelled_User As System.Data.DataColumn
            
            Private columnExecuted_TimeStamp As System.Data.DataColumn
            
            Private columnExecuted_User As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named FoDORDAVIOInstructionTrnHst. InitClass runs between
            ''' BeginInit and EndInit, the DataTable's ISupportInitialize pair, so the table stays
            ''' in initialization mode while InitClass works and finishes that mode afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing DataTable, not its columns, rows
            ''' or constraints. The table passed in must belong to a DataSet, since table.DataSet is
            ''' dereferenced with no Nothing check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are each copied only when the source table
                ' differs from its own DataSet's value; when they agree, this table's setting is
                ' left untouched.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale is compared by its ToString name: a table on fr-FR inside a dataset on
                ' en-US has fr-FR copied, while a table and dataset both on en-US copy nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Unlike the three settings above, Prefix and MinimumCapacity are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor restores the table from info, but
            ''' it does not fill this class's private column fields. InitVars therefore has to run
            ''' afterwards, or every Column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, not a fresh lookup. If the column is renamed or removed
            ''' after InitVars ran, the property keeps returning the same DataColumn object until
            ''' InitVars is called again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMaxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceMax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceMinColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceMin
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpiryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExpiryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count directly, so rows marked Deleted still count until changes are
            ''' accepted. For example, deleting one of three rows leaves Count at 3 until
            ''' AcceptChanges. Browsable(False) keeps this property out of property grids.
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
            ''' Positional access through Rows(index): valid indexes run from 0 to Count - 1, and
            ''' anything outside throws from the row collection. The CType expects every row in Rows
            ''' to be a FoDORDAVIOInstructionTrnHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnHstRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that was already built. Rows.Add throws if the row belongs to another
            ''' table or is already in this one, so a row from a different table cannot simply be
            ''' passed here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. NewRow gives a detached row with this table's
            ''' schema, ItemArray fills it, and Rows.Add attaches it and checks any constraints at
            ''' that point. The Date and numeric parameters are value types, so they cannot carry
            ''' DBNull: passing Nothing for Cancelled_TimeStamp stores DateTime.MinValue rather than
            ''' a null.
            ''' </summary>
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
                Dim rowFoDORDAVIOInstructionTrnHstRow As FoDORDAVIOInstructionTrnHstRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
                ' Values are assigned by position, so the array order must match the table's
                ' column order: HistoryDate lands in column 0 and Executed_User in column 21 of
                ' the 22. Reordering the columns without reordering this array would put values in
                ' the wrong columns or fail on type conversion.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qInstructionID, qRepresentativeID, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, PriceType, PriceMax, PriceMin, Remark, ExpiryDate, Email_Status, Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                rowFoDORDAVIOInstructionTrnHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnHstRow)
                Return rowFoDORDAVIOInstructionTrnHstRow
            End Function
            
            ''' <summary>
            ''' Looks up by primary key through Rows.Find, passing qInstructionID as a one-element
            ''' key. Find returns Nothing when no row matches and throws when the table has no
            ''' primary key, so the key must be this single column for the call to succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnHstRow
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Schema-only copy: MyBase.Clone creates the new table through CreateInstance, so it
            ''' is of this class and the CType succeeds. InitVars then repoints the clone's fields
            ''' at the columns the clone actually holds, matched by name, so none of them refers to
            ''' a column of the original table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As FoDORDAVIOInstructionTrnHstDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so that the base class's Clone and other copy paths produce a
            ''' FoDORDAVIOInstructionTrnHstDataTable rather than a plain DataTable, created through
            ''' the public parameterless constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New FoDORDAVIOInstructionTrnHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by name. Columns(name) returns Nothing for a name
            ''' that is not present, so a missing or renamed column leaves its field, and the
            ''' matching Column property, as Nothing instead of failing here. Friend scope lets
            ''' other code in the same assembly, such as the enclosing dataset, call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
