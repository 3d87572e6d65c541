' Two strongly typed tables nested in the DsProGenUp DataSet turn plain DataTable rows, columns
' and change notifications into typed members. In the first table, InitClass builds six read-only
' Decimal columns. InitVars binds the column fields by name again after Clone, and the typed Add
' overload fills a detached row by column position. The row-change overrides forward each base
' notification as a typed event whenever a handler is attached. GetTypedTableSchema gives XML
' serialization a wrapper type made of any XSD content followed by DiffGram content, and adds the
' DataSet schema to the caller's set only when no matching copy is found. The second table sets
' its name, then builds columns inside BeginInit/EndInit, and exposes them through accessors.
Option Strict Off
Option Explicit On

Imports GZipEncoder
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.Windows.Forms
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pBoAAAUPricingTrnGetMCRNAVDataTable
            Inherits TypedTableBase(Of pBoAAAUPricingTrnGetMCRNAVRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged only after the base class has handled the change, and only
            ''' when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetMCRNAVRowChanged As pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetMCRNAVRowDeleting As pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetMCRNAVRowDeleted As pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpBoAAAUPricingTrnGetMCRNAVRow on this same table;
            ''' Rows.Add throws if the row belongs to another table or has already been added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnGetMCRNAVRow(ByVal row As pBoAAAUPricingTrnGetMCRNAVRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnGetMCRNAVRow(ByVal NAV As Decimal, ByVal NAVCrCn As Decimal, ByVal CrAdj As Decimal, ByVal CnAdj As Decimal, ByVal ReInvAdj As Decimal, ByVal IOPCRCNFXAdj As Decimal) As pBoAAAUPricingTrnGetMCRNAVRow
                Dim rowpBoAAAUPricingTrnGetMCRNAVRow As pBoAAAUPricingTrnGetMCRNAVRow = CType(Me.NewRow,pBoAAAUPricingTrnGetMCRNAVRow)
                ' Values are matched to columns by position, in the order InitClass adds them.
                ' Every column is Decimal, so if CrAdj and CnAdj were swapped here, each value
                ' would go into the other column without any error.
                Dim columnValuesArray() As Object = New Object() {NAV, NAVCrCn, CrAdj, CnAdj, ReInvAdj, IOPCRCNFXAdj}
                rowpBoAAAUPricingTrnGetMCRNAVRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAUPricingTrnGetMCRNAVRow)
                Return rowpBoAAAUPricingTrnGetMCRNAVRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the column
                ' schema, but the copy's column fields start out empty. InitVars then looks the
                ' fields up by name so that the typed accessors work on the clone.
                Dim cln As pBoAAAUPricingTrnGetMCRNAVDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnGetMCRNAVDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy logic calls this, so copies keep this typed class rather
                ' than becoming plain DataTables.
                Return New pBoAAAUPricingTrnGetMCRNAVDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnNAVCrCn = MyBase.Columns("NAVCrCn")
                Me.columnCrAdj = MyBase.Columns("CrAdj")
                Me.columnCnAdj = MyBase.Columns("CnAdj")
                Me.columnReInvAdj = MyBase.Columns("ReInvAdj")
                Me.columnIOPCRCNFXAdj = MyBase.Columns("IOPCRCNFXAdj")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The add order below fixes each column's ItemArray position: NAV is 0 and
                ' IOPCRCNFXAdj is 5. MappingType.Element writes each value as a child element in
                ' XML.
                Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnNAVCrCn = New DataColumn("NAVCrCn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVCrCn)
                Me.columnCrAdj = New DataColumn("CrAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAdj)
                Me.columnCnAdj = New DataColumn("CnAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCnAdj)
                Me.columnReInvAdj = New DataColumn("ReInvAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvAdj)
                Me.columnIOPCRCNFXAdj = New DataColumn("IOPCRCNFXAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIOPCRCNFXAdj)
                ' After a row is attached to the table, assigning any of these columns throws
                ' ReadOnlyException. New values therefore have to be set on a detached row, for
                ' example through the six-value Add overload.
                Me.columnNAV.ReadOnly = true
                Me.columnNAVCrCn.ReadOnly = true
                Me.columnCrAdj.ReadOnly = true
                Me.columnCnAdj.ReadOnly = true
                Me.columnReInvAdj.ReadOnly = true
                Me.columnIOPCRCNFXAdj.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnGetMCRNAVRow() As pBoAAAUPricingTrnGetMCRNAVRow
                ' Returns a detached row whose columns hold their defaults. The caller fills it
                ' and then passes it to AddpBoAAAUPricingTrnGetMCRNAVRow, because until then the
                ' row is not in Rows.
                Return CType(Me.NewRow,pBoAAAUPricingTrnGetMCRNAVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this factory, so every row of this table is the typed row
                ' class, and the casts in NewRow callers and in the event overrides succeed.
                Return New pBoAAAUPricingTrnGetMCRNAVRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it allocates typed row arrays.
                Return GetType(pBoAAAUPricingTrnGetMCRNAVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so that the standard RowChanged event fires before the
                ' typed one. The e.Action value, such as Add or Change, is passed through
                ' unchanged.
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAUPricingTrnGetMCRNAVRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetMCRNAVRowChanged(Me, New pBoAAAUPricingTrnGetMCRNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRNAVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before the change is committed, so a handler can throw here to cancel the
                ' edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAUPricingTrnGetMCRNAVRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetMCRNAVRowChanging(Me, New pBoAAAUPricingTrnGetMCRNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRNAVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs, the row's state is Deleted and its current values can no
                ' longer be read, so handlers should not read column values from it.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAUPricingTrnGetMCRNAVRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetMCRNAVRowDeleted(Me, New pBoAAAUPricingTrnGetMCRNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRNAVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row still has readable values, before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAUPricingTrnGetMCRNAVRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAUPricingTrnGetMCRNAVRowDeleting(Me, New pBoAAAUPricingTrnGetMCRNAVRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnGetMCRNAVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAUPricingTrnGetMCRNAVRow(ByVal row As pBoAAAUPricingTrnGetMCRNAVRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no Deleted row is
                ' left behind for a later update to act on, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance supplies both the namespace value and the full
                ' schema for the checks below.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one DiffGram element must follow; maxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAUPricingTrnGetMCRNAVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace are they
                ' compared byte by byte with the serialized DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each candidate schema is
                        ' written into s2, which is reused.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write stops bytes from an earlier, longer
                            ' candidate from staying at the end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out at once; for example, 1200
                            ' bytes against 1180 are never compared further.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together because each loop test calls
                                ' ReadByte on both. The loop stops at the first unequal pair or
                                ' when s1's position reaches its length; with 500-byte streams
                                ' that first differ at offset 10, s1 stops at position 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reached the end of s1, the type is returned at
                                ' once and dsSchema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This block also runs on the early Return inside the loop, so both memory
                        ' streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no schema in the set had that namespace or when no candidate met the
                ' end-of-stream check, so the DataSet schema is added to the set for the first
                ' time.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class GetTaxAllowedExpListDataTable
            Inherits TypedTableBase(Of GetTaxAllowedExpListRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass when the table is constructed, or by InitVars
            ''' after deserialization; the typed accessors return them.
            ''' </summary>
            Private columnJournalGrp As DataColumn
            
            Private columnUPricingColName As DataColumn
            
            Private columnCreditGLCode As DataColumn
            
            Private columnqRptGrp2ID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. BeginInit and EndInit group the
                ' column setup so that the table finishes initializing only after all columns
                ' exist.
                MyBase.New
                Me.TableName = "GetTaxAllowedExpList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two different CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they match the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only binds the fields by name. Calling InitClass here would add a second set of
                ' columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalGrpColumn() As DataColumn
                Get
                    ' Returns Nothing until InitClass or InitVars has run; the other column
                    ' accessors below behave the same way.
                    Return Me.columnJournalGrp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPricingColNameColumn() As DataColumn
                Get
                    Return Me.columnUPricingColName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count; Browsable(false) hides it from the designer property
                    ' grid.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetTaxAllowedExpListRow
                Get
                    ' The cast succeeds because every row of this table is the typed row class. An
                    ' out-of-range index throws from Rows, and the indexer never returns Nothing.
                    Return CType(Me.Rows(index),GetTaxAllowedExpListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events are the counterparts of the base RowChanging, RowChanged and
            ''' RowDeleting events, and they pass the typed row to handlers.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetTaxAllowedExpListRowChanging As GetTaxAllowedExpListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetTaxAllowedExpListRowChanged As GetTaxAllowedExpListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetTaxAllowedExpListRowDeleting As GetTaxAllowedExpListRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
